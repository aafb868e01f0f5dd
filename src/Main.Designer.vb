Partial Class Main
    Inherits System.Windows.Forms.Form

#Region "Controls"
    Friend WithEvents Label1 As Label
    Friend WithEvents FirstGroupTextBox52 As TextBox
    Friend WithEvents FirstGroupTextBox40 As TextBox
    Friend WithEvents FirstGroupTextBox36 As TextBox
    Friend WithEvents FirstGroupTextBox24 As TextBox
    Friend WithEvents FirstGroupTextBox20 As TextBox
    Friend WithEvents FirstGroupTextBox16 As TextBox
    Friend WithEvents FirstGroupTextBox15 As TextBox
    Friend WithEvents FirstGroupTextBox14 As TextBox
    Friend WithEvents FirstGroupTextBox11 As TextBox
    Friend WithEvents FirstGroupTextBox10 As TextBox
    Friend WithEvents FirstGroupTextBox4 As TextBox
    Friend WithEvents FirstGroupTextBox0 As TextBox
    Friend WithEvents label12 As Label
    Friend WithEvents label11 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents label13 As Label
    Friend WithEvents label14 As Label
    Friend WithEvents label15 As Label
    Friend WithEvents label16 As Label
    Friend WithEvents label17 As Label
    Friend WithEvents label18 As Label
    Friend WithEvents label19 As Label
    Friend WithEvents label20 As Label
    Friend WithEvents label21 As Label
    Friend WithEvents label22 As Label
    Friend WithEvents label23 As Label
    Friend WithEvents label24 As Label
    Friend WithEvents SixthGroupTextBox0 As TextBox
    Friend WithEvents SixthGroupTextBox4 As TextBox
    Friend WithEvents SixthGroupTextBox10 As TextBox
    Friend WithEvents SixthGroupTextBox11 As TextBox
    Friend WithEvents SixthGroupTextBox14 As TextBox
    Friend WithEvents SixthGroupTextBox15 As TextBox
    Friend WithEvents SixthGroupTextBox16 As TextBox
    Friend WithEvents SixthGroupTextBox20 As TextBox
    Friend WithEvents SixthGroupTextBox24 As TextBox
    Friend WithEvents SixthGroupTextBox36 As TextBox
    Friend WithEvents SixthGroupTextBox40 As TextBox
    Friend WithEvents SixthGroupTextBox52 As TextBox
    Friend WithEvents FifthGroupTextBox0 As TextBox
    Friend WithEvents FifthGroupTextBox4 As TextBox
    Friend WithEvents FifthGroupTextBox10 As TextBox
    Friend WithEvents FifthGroupTextBox11 As TextBox
    Friend WithEvents FifthGroupTextBox14 As TextBox
    Friend WithEvents FifthGroupTextBox15 As TextBox
    Friend WithEvents FifthGroupTextBox16 As TextBox
    Friend WithEvents FifthGroupTextBox20 As TextBox
    Friend WithEvents FifthGroupTextBox24 As TextBox
    Friend WithEvents FifthGroupTextBox36 As TextBox
    Friend WithEvents FifthGroupTextBox40 As TextBox
    Friend WithEvents FifthGroupTextBox52 As TextBox
    Friend WithEvents FourthGroupTextBox0 As TextBox
    Friend WithEvents FourthGroupTextBox4 As TextBox
    Friend WithEvents FourthGroupTextBox10 As TextBox
    Friend WithEvents FourthGroupTextBox11 As TextBox
    Friend WithEvents FourthGroupTextBox14 As TextBox
    Friend WithEvents FourthGroupTextBox15 As TextBox
    Friend WithEvents FourthGroupTextBox16 As TextBox
    Friend WithEvents FourthGroupTextBox20 As TextBox
#End Region

    Friend WithEvents TableOneTextBox0 As System.Windows.Forms.TextBox
    Friend WithEvents TableOneTextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TableOneTextBox64 As System.Windows.Forms.TextBox
    Friend WithEvents TableOneTextBox84 As System.Windows.Forms.TextBox
    Friend WithEvents TableOneTextBox84Mirror As System.Windows.Forms.TextBox
    Friend WithEvents TableOneTextBox88 As System.Windows.Forms.TextBox
    Friend WithEvents TableOneTextBox88Mirror As System.Windows.Forms.TextBox
    Friend WithEvents TableOneTextBox92 As System.Windows.Forms.TextBox
    Friend WithEvents TableOneTextBox92Mirror As System.Windows.Forms.TextBox
    Friend WithEvents TableOneTextBox96 As System.Windows.Forms.TextBox
    Friend WithEvents TableOneTextBox96Mirror As System.Windows.Forms.TextBox
    Friend WithEvents TableOneTextBox120 As System.Windows.Forms.TextBox
    Friend WithEvents TableOneTextBox124 As System.Windows.Forms.TextBox
    Friend WithEvents TableTwoTextBox0 As System.Windows.Forms.TextBox
    Friend WithEvents TableTwoTextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TableTwoTextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TableTwoTextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents TableTwoTextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents TableTwoTextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents TableTwoTextBox52 As System.Windows.Forms.TextBox
    Friend WithEvents TableTwoTextBox56 As System.Windows.Forms.TextBox
    Friend WithEvents TableTwoTextBox80 As System.Windows.Forms.TextBox
    Friend WithEvents TableTwoTextBox84 As System.Windows.Forms.TextBox
    Friend WithEvents TableTwoTextBox108 As System.Windows.Forms.TextBox
    Friend WithEvents TableTwoTextBox112 As System.Windows.Forms.TextBox
    Friend WithEvents TableTwoTextBox116 As System.Windows.Forms.TextBox
    Friend WithEvents TableTwoTextBox120 As System.Windows.Forms.TextBox
    Friend WithEvents TableTwoTextBox144 As System.Windows.Forms.TextBox
    Friend WithEvents TableTwoTextBox148 As System.Windows.Forms.TextBox
    Friend WithEvents TableThreeTextBox0 As System.Windows.Forms.TextBox
    Friend WithEvents TableThreeTextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TableThreeTextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TableThreeTextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents TableThreeTextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents TableThreeTextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents TableThreeTextBox52 As System.Windows.Forms.TextBox
    Friend WithEvents TableThreeTextBox56 As System.Windows.Forms.TextBox
    Friend WithEvents TableThreeTextBox80 As System.Windows.Forms.TextBox
    Friend WithEvents TableThreeTextBox84 As System.Windows.Forms.TextBox
    Friend WithEvents TableThreeTextBox108 As System.Windows.Forms.TextBox
    Friend WithEvents TableThreeTextBox112 As System.Windows.Forms.TextBox
    Friend WithEvents TableThreeTextBox116 As System.Windows.Forms.TextBox
    Friend WithEvents TableThreeTextBox120 As System.Windows.Forms.TextBox
    Friend WithEvents TableThreeTextBox144 As System.Windows.Forms.TextBox
    Friend WithEvents TableThreeTextBox148 As System.Windows.Forms.TextBox
    Friend WithEvents InchesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MetersTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DiameterTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RadiusTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PlainBox2 As System.Windows.Forms.TextBox
    Friend WithEvents PlainBox3 As System.Windows.Forms.TextBox
    Friend WithEvents label76 As System.Windows.Forms.Label
    Friend WithEvents label77 As System.Windows.Forms.Label
    Friend WithEvents label78 As System.Windows.Forms.Label
    Friend WithEvents label79 As System.Windows.Forms.Label
    Friend WithEvents label80 As System.Windows.Forms.Label
    Friend WithEvents label81 As System.Windows.Forms.Label
    Friend WithEvents label82 As System.Windows.Forms.Label
    Friend WithEvents label83 As System.Windows.Forms.Label
    Friend WithEvents label84 As System.Windows.Forms.Label
    Friend WithEvents label85 As System.Windows.Forms.Label
    Friend WithEvents label86 As System.Windows.Forms.Label
    Friend WithEvents label87 As System.Windows.Forms.Label
    Friend WithEvents label88 As System.Windows.Forms.Label
    Friend WithEvents label89 As System.Windows.Forms.Label
    Friend WithEvents label90 As System.Windows.Forms.Label
    Friend WithEvents label91 As System.Windows.Forms.Label
    Friend WithEvents label92 As System.Windows.Forms.Label
    Friend WithEvents label93 As System.Windows.Forms.Label
    Friend WithEvents label94 As System.Windows.Forms.Label
    Friend WithEvents label95 As System.Windows.Forms.Label
    Friend WithEvents label96 As System.Windows.Forms.Label
    Friend WithEvents label97 As System.Windows.Forms.Label
    Friend WithEvents label98 As System.Windows.Forms.Label
    Friend WithEvents label99 As System.Windows.Forms.Label
    Friend WithEvents label100 As System.Windows.Forms.Label
    Friend WithEvents label101 As System.Windows.Forms.Label
    Friend WithEvents label102 As System.Windows.Forms.Label
    Friend WithEvents label103 As System.Windows.Forms.Label
    Friend WithEvents label104 As System.Windows.Forms.Label
    Friend WithEvents label105 As System.Windows.Forms.Label
    Friend WithEvents label106 As System.Windows.Forms.Label
    Friend WithEvents label107 As System.Windows.Forms.Label
    Friend WithEvents label108 As System.Windows.Forms.Label
    Friend WithEvents label109 As System.Windows.Forms.Label
    Friend WithEvents label110 As System.Windows.Forms.Label
    Friend WithEvents label111 As System.Windows.Forms.Label
    Friend WithEvents label112 As System.Windows.Forms.Label
    Friend WithEvents label113 As System.Windows.Forms.Label
    Friend WithEvents label114 As System.Windows.Forms.Label
    Friend WithEvents label115 As System.Windows.Forms.Label
    Friend WithEvents label116 As System.Windows.Forms.Label
    Friend WithEvents label117 As System.Windows.Forms.Label
    Friend WithEvents label118 As System.Windows.Forms.Label
    Friend WithEvents label119 As System.Windows.Forms.Label
    Friend WithEvents label120 As System.Windows.Forms.Label
    Friend WithEvents label121 As System.Windows.Forms.Label
    Friend WithEvents label122 As System.Windows.Forms.Label
    Friend WithEvents label123 As System.Windows.Forms.Label
    Friend WithEvents label124 As System.Windows.Forms.Label
    Friend WithEvents label125 As System.Windows.Forms.Label
    Friend WithEvents label126 As System.Windows.Forms.Label
    Friend WithEvents label127 As System.Windows.Forms.Label
    Friend WithEvents label128 As System.Windows.Forms.Label
    Friend WithEvents label129 As System.Windows.Forms.Label
    Friend WithEvents label130 As System.Windows.Forms.Label
    Friend WithEvents label131 As System.Windows.Forms.Label
    Friend WithEvents label132 As System.Windows.Forms.Label
    Friend WithEvents label133 As System.Windows.Forms.Label
    Friend WithEvents label134 As System.Windows.Forms.Label
    Friend WithEvents label135 As System.Windows.Forms.Label
    Friend WithEvents label136 As System.Windows.Forms.Label
    Friend WithEvents label137 As System.Windows.Forms.Label
    Friend WithEvents label138 As System.Windows.Forms.Label
    Friend WithEvents label139 As System.Windows.Forms.Label
    Friend WithEvents label140 As System.Windows.Forms.Label
    Friend WithEvents label141 As System.Windows.Forms.Label
    Friend WithEvents label142 As System.Windows.Forms.Label
    Friend WithEvents label143 As System.Windows.Forms.Label
    Friend WithEvents label144 As System.Windows.Forms.Label
    Friend WithEvents label145 As System.Windows.Forms.Label
    Friend WithEvents label146 As System.Windows.Forms.Label
    Friend WithEvents label147 As System.Windows.Forms.Label
    Friend WithEvents label148 As System.Windows.Forms.Label
    Friend WithEvents label149 As System.Windows.Forms.Label
    Friend WithEvents label150 As System.Windows.Forms.Label
    Friend WithEvents label151 As System.Windows.Forms.Label
    Friend WithEvents label152 As System.Windows.Forms.Label
    Friend WithEvents label153 As System.Windows.Forms.Label
    Friend WithEvents label154 As System.Windows.Forms.Label
    Friend WithEvents label155 As System.Windows.Forms.Label
    Friend WithEvents label156 As System.Windows.Forms.Label
    Friend WithEvents label157 As System.Windows.Forms.Label
    Friend WithEvents label158 As System.Windows.Forms.Label
    Friend WithEvents label159 As System.Windows.Forms.Label
    Friend WithEvents label160 As System.Windows.Forms.Label
    Friend WithEvents label161 As System.Windows.Forms.Label
    Friend WithEvents label162 As System.Windows.Forms.Label
    Friend WithEvents label163 As System.Windows.Forms.Label
    Friend WithEvents label164 As System.Windows.Forms.Label
    Friend WithEvents label165 As System.Windows.Forms.Label
    Friend WithEvents label166 As System.Windows.Forms.Label
    Friend WithEvents label167 As System.Windows.Forms.Label
    Friend WithEvents label168 As System.Windows.Forms.Label
    Friend WithEvents label169 As System.Windows.Forms.Label
    Friend WithEvents label170 As System.Windows.Forms.Label
    Friend WithEvents label171 As System.Windows.Forms.Label
    Friend WithEvents label172 As System.Windows.Forms.Label
    Friend WithEvents label173 As System.Windows.Forms.Label
    Friend WithEvents label174 As System.Windows.Forms.Label
    Friend WithEvents label175 As System.Windows.Forms.Label
    Friend WithEvents label176 As System.Windows.Forms.Label
    Friend WithEvents label177 As System.Windows.Forms.Label
    Friend WithEvents label178 As System.Windows.Forms.Label
    Friend WithEvents label179 As System.Windows.Forms.Label
    Friend WithEvents label180 As System.Windows.Forms.Label
    Friend WithEvents label181 As System.Windows.Forms.Label
    Friend WithEvents label182 As System.Windows.Forms.Label
    Friend WithEvents label183 As System.Windows.Forms.Label
    Friend WithEvents label184 As System.Windows.Forms.Label
    Friend WithEvents label185 As System.Windows.Forms.Label
    Friend WithEvents label186 As System.Windows.Forms.Label
    Friend WithEvents label187 As System.Windows.Forms.Label
    Friend WithEvents label188 As System.Windows.Forms.Label
    Friend WithEvents label189 As System.Windows.Forms.Label
    Friend WithEvents label190 As System.Windows.Forms.Label
    Friend WithEvents label191 As System.Windows.Forms.Label
    Friend WithEvents label192 As System.Windows.Forms.Label
    Friend WithEvents label193 As System.Windows.Forms.Label
    Friend WithEvents button1 As System.Windows.Forms.Button
    Friend WithEvents button2 As System.Windows.Forms.Button
    Friend WithEvents button3 As System.Windows.Forms.Button
    Friend WithEvents button4 As System.Windows.Forms.Button
    Friend WithEvents button5 As System.Windows.Forms.Button
    Friend WithEvents button6 As System.Windows.Forms.Button
    Friend WithEvents button7 As System.Windows.Forms.Button
    Friend WithEvents button8 As System.Windows.Forms.Button
    Friend WithEvents button9 As System.Windows.Forms.Button
    Friend WithEvents button10 As System.Windows.Forms.Button
    Friend WithEvents button11 As System.Windows.Forms.Button
    Friend WithEvents button12 As System.Windows.Forms.Button
    Friend WithEvents button13 As System.Windows.Forms.Button
    Friend WithEvents button14 As System.Windows.Forms.Button
    Friend WithEvents button15 As System.Windows.Forms.Button
    Friend WithEvents button16 As System.Windows.Forms.Button
    Friend WithEvents button17 As System.Windows.Forms.Button
    Friend WithEvents button18 As System.Windows.Forms.Button
    Friend WithEvents button19 As System.Windows.Forms.Button
    Friend WithEvents button20 As System.Windows.Forms.Button
    Friend WithEvents button21 As System.Windows.Forms.Button
    Friend WithEvents button22 As System.Windows.Forms.Button
    Friend WithEvents button23 As System.Windows.Forms.Button
    Friend WithEvents button24 As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.toolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.toolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.toolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.toolStripButton4 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.saveXFGValuesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.saveXRGValuesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.tabControl1 = New System.Windows.Forms.TabControl()
        Me.tabPage1 = New System.Windows.Forms.TabPage()
        Me.tabPage2 = New System.Windows.Forms.TabPage()
        Me.label11 = New System.Windows.Forms.Label()
        Me.button1 = New System.Windows.Forms.Button()
        Me.button2 = New System.Windows.Forms.Button()
        Me.label12 = New System.Windows.Forms.Label()
        Me.SettingsComboBox0 = New System.Windows.Forms.ComboBox()
        Me.label13 = New System.Windows.Forms.Label()
        Me.SettingsComboBox4 = New System.Windows.Forms.ComboBox()
        Me.label14 = New System.Windows.Forms.Label()
        Me.SettingsComboBox8 = New System.Windows.Forms.ComboBox()
        Me.label15 = New System.Windows.Forms.Label()
        Me.SettingsComboBox16 = New System.Windows.Forms.ComboBox()
        Me.label16 = New System.Windows.Forms.Label()
        Me.SettingsTextBox24 = New System.Windows.Forms.TextBox()
        Me.label17 = New System.Windows.Forms.Label()
        Me.SettingsComboBox28 = New System.Windows.Forms.ComboBox()
        Me.label18 = New System.Windows.Forms.Label()
        Me.SettingsComboBox29 = New System.Windows.Forms.ComboBox()
        Me.label19 = New System.Windows.Forms.Label()
        Me.SettingsTextBox32 = New System.Windows.Forms.TextBox()
        Me.label20 = New System.Windows.Forms.Label()
        Me.SettingsTextBox36 = New System.Windows.Forms.TextBox()
        Me.label21 = New System.Windows.Forms.Label()
        Me.SettingsTextBox40 = New System.Windows.Forms.TextBox()
        Me.label22 = New System.Windows.Forms.Label()
        Me.SettingsTextBox44 = New System.Windows.Forms.TextBox()
        Me.label23 = New System.Windows.Forms.Label()
        Me.SettingsTextBox52 = New System.Windows.Forms.TextBox()
        Me.label24 = New System.Windows.Forms.Label()
        Me.SettingsTextBox56 = New System.Windows.Forms.TextBox()
        Me.label25 = New System.Windows.Forms.Label()
        Me.SettingsTextBox700 = New System.Windows.Forms.TextBox()
        Me.label26 = New System.Windows.Forms.Label()
        Me.SettingsTextBox712 = New System.Windows.Forms.TextBox()
        Me.label27 = New System.Windows.Forms.Label()
        Me.SettingsTextBox716 = New System.Windows.Forms.TextBox()
        Me.label28 = New System.Windows.Forms.Label()
        Me.SettingsTextBox752 = New System.Windows.Forms.TextBox()
        Me.label29 = New System.Windows.Forms.Label()
        Me.SettingsTextBox3168 = New System.Windows.Forms.TextBox()
        Me.label30 = New System.Windows.Forms.Label()
        Me.button3 = New System.Windows.Forms.Button()
        Me.button4 = New System.Windows.Forms.Button()
        Me.label31 = New System.Windows.Forms.Label()
        Me.OptionsComboBox0 = New System.Windows.Forms.ComboBox()
        Me.label32 = New System.Windows.Forms.Label()
        Me.OptionsComboBox4 = New System.Windows.Forms.ComboBox()
        Me.label33 = New System.Windows.Forms.Label()
        Me.OptionsComboBox8 = New System.Windows.Forms.ComboBox()
        Me.label34 = New System.Windows.Forms.Label()
        Me.OptionsComboBox16 = New System.Windows.Forms.ComboBox()
        Me.label35 = New System.Windows.Forms.Label()
        Me.OptionsTextBox24 = New System.Windows.Forms.TextBox()
        Me.label36 = New System.Windows.Forms.Label()
        Me.OptionsComboBox28 = New System.Windows.Forms.ComboBox()
        Me.label37 = New System.Windows.Forms.Label()
        Me.OptionsComboBox29 = New System.Windows.Forms.ComboBox()
        Me.label38 = New System.Windows.Forms.Label()
        Me.OptionsTextBox32 = New System.Windows.Forms.TextBox()
        Me.label39 = New System.Windows.Forms.Label()
        Me.OptionsTextBox36 = New System.Windows.Forms.TextBox()
        Me.label40 = New System.Windows.Forms.Label()
        Me.OptionsTextBox40 = New System.Windows.Forms.TextBox()
        Me.label41 = New System.Windows.Forms.Label()
        Me.OptionsTextBox44 = New System.Windows.Forms.TextBox()
        Me.label42 = New System.Windows.Forms.Label()
        Me.OptionsTextBox52 = New System.Windows.Forms.TextBox()
        Me.label43 = New System.Windows.Forms.Label()
        Me.OptionsTextBox56 = New System.Windows.Forms.TextBox()
        Me.label44 = New System.Windows.Forms.Label()
        Me.OptionsTextBox700 = New System.Windows.Forms.TextBox()
        Me.label45 = New System.Windows.Forms.Label()
        Me.OptionsTextBox712 = New System.Windows.Forms.TextBox()
        Me.label46 = New System.Windows.Forms.Label()
        Me.OptionsTextBox716 = New System.Windows.Forms.TextBox()
        Me.label47 = New System.Windows.Forms.Label()
        Me.OptionsTextBox752 = New System.Windows.Forms.TextBox()
        Me.label48 = New System.Windows.Forms.Label()
        Me.OptionsTextBox7696 = New System.Windows.Forms.TextBox()
        Me.label49 = New System.Windows.Forms.Label()
        Me.button5 = New System.Windows.Forms.Button()
        Me.button6 = New System.Windows.Forms.Button()
        Me.label50 = New System.Windows.Forms.Label()
        Me.LayoutComboBox0 = New System.Windows.Forms.ComboBox()
        Me.label51 = New System.Windows.Forms.Label()
        Me.LayoutComboBox4 = New System.Windows.Forms.ComboBox()
        Me.label52 = New System.Windows.Forms.Label()
        Me.LayoutComboBox8 = New System.Windows.Forms.ComboBox()
        Me.label53 = New System.Windows.Forms.Label()
        Me.LayoutComboBox16 = New System.Windows.Forms.ComboBox()
        Me.label54 = New System.Windows.Forms.Label()
        Me.LayoutTextBox24 = New System.Windows.Forms.TextBox()
        Me.label55 = New System.Windows.Forms.Label()
        Me.LayoutComboBox28 = New System.Windows.Forms.ComboBox()
        Me.label56 = New System.Windows.Forms.Label()
        Me.LayoutComboBox29 = New System.Windows.Forms.ComboBox()
        Me.label57 = New System.Windows.Forms.Label()
        Me.LayoutTextBox32 = New System.Windows.Forms.TextBox()
        Me.label58 = New System.Windows.Forms.Label()
        Me.LayoutTextBox36 = New System.Windows.Forms.TextBox()
        Me.label59 = New System.Windows.Forms.Label()
        Me.LayoutTextBox40 = New System.Windows.Forms.TextBox()
        Me.label60 = New System.Windows.Forms.Label()
        Me.LayoutTextBox44 = New System.Windows.Forms.TextBox()
        Me.label61 = New System.Windows.Forms.Label()
        Me.LayoutTextBox52 = New System.Windows.Forms.TextBox()
        Me.label62 = New System.Windows.Forms.Label()
        Me.LayoutTextBox56 = New System.Windows.Forms.TextBox()
        Me.label63 = New System.Windows.Forms.Label()
        Me.LayoutTextBox524 = New System.Windows.Forms.TextBox()
        Me.label64 = New System.Windows.Forms.Label()
        Me.LayoutTextBox528 = New System.Windows.Forms.TextBox()
        Me.label65 = New System.Windows.Forms.Label()
        Me.LayoutTextBox548 = New System.Windows.Forms.TextBox()
        Me.label66 = New System.Windows.Forms.Label()
        Me.LayoutTextBox600 = New System.Windows.Forms.TextBox()
        Me.label67 = New System.Windows.Forms.Label()
        Me.LayoutTextBox4016 = New System.Windows.Forms.TextBox()
        Me.label68 = New System.Windows.Forms.Label()
        Me.button7 = New System.Windows.Forms.Button()
        Me.label69 = New System.Windows.Forms.Label()
        Me.TableOneTextBox0 = New System.Windows.Forms.TextBox()
        Me.label70 = New System.Windows.Forms.Label()
        Me.TableOneTextBox12 = New System.Windows.Forms.TextBox()
        Me.label71 = New System.Windows.Forms.Label()
        Me.TableOneTextBox64 = New System.Windows.Forms.TextBox()
        Me.label72 = New System.Windows.Forms.Label()
        Me.TableOneTextBox84 = New System.Windows.Forms.TextBox()
        Me.label73 = New System.Windows.Forms.Label()
        Me.TableOneTextBox84Mirror = New System.Windows.Forms.TextBox()
        Me.label74 = New System.Windows.Forms.Label()
        Me.TableOneTextBox88 = New System.Windows.Forms.TextBox()
        Me.label75 = New System.Windows.Forms.Label()
        Me.TableOneTextBox88Mirror = New System.Windows.Forms.TextBox()
        Me.label76 = New System.Windows.Forms.Label()
        Me.TableOneTextBox92 = New System.Windows.Forms.TextBox()
        Me.label77 = New System.Windows.Forms.Label()
        Me.TableOneTextBox92Mirror = New System.Windows.Forms.TextBox()
        Me.label78 = New System.Windows.Forms.Label()
        Me.TableOneTextBox96 = New System.Windows.Forms.TextBox()
        Me.label79 = New System.Windows.Forms.Label()
        Me.TableOneTextBox96Mirror = New System.Windows.Forms.TextBox()
        Me.label80 = New System.Windows.Forms.Label()
        Me.TableOneTextBox120 = New System.Windows.Forms.TextBox()
        Me.label81 = New System.Windows.Forms.Label()
        Me.TableOneTextBox124 = New System.Windows.Forms.TextBox()
        Me.label82 = New System.Windows.Forms.Label()
        Me.button8 = New System.Windows.Forms.Button()
        Me.label83 = New System.Windows.Forms.Label()
        Me.TableTwoTextBox0 = New System.Windows.Forms.TextBox()
        Me.label84 = New System.Windows.Forms.Label()
        Me.TableTwoTextBox12 = New System.Windows.Forms.TextBox()
        Me.label85 = New System.Windows.Forms.Label()
        Me.TableTwoTextBox24 = New System.Windows.Forms.TextBox()
        Me.label86 = New System.Windows.Forms.Label()
        Me.TableTwoTextBox36 = New System.Windows.Forms.TextBox()
        Me.label87 = New System.Windows.Forms.Label()
        Me.TableTwoTextBox44 = New System.Windows.Forms.TextBox()
        Me.label88 = New System.Windows.Forms.Label()
        Me.TableTwoTextBox48 = New System.Windows.Forms.TextBox()
        Me.label89 = New System.Windows.Forms.Label()
        Me.TableTwoTextBox52 = New System.Windows.Forms.TextBox()
        Me.label90 = New System.Windows.Forms.Label()
        Me.TableTwoTextBox56 = New System.Windows.Forms.TextBox()
        Me.label91 = New System.Windows.Forms.Label()
        Me.TableTwoTextBox80 = New System.Windows.Forms.TextBox()
        Me.label92 = New System.Windows.Forms.Label()
        Me.TableTwoTextBox84 = New System.Windows.Forms.TextBox()
        Me.label93 = New System.Windows.Forms.Label()
        Me.TableTwoTextBox108 = New System.Windows.Forms.TextBox()
        Me.label94 = New System.Windows.Forms.Label()
        Me.TableTwoTextBox112 = New System.Windows.Forms.TextBox()
        Me.label95 = New System.Windows.Forms.Label()
        Me.TableTwoTextBox116 = New System.Windows.Forms.TextBox()
        Me.label96 = New System.Windows.Forms.Label()
        Me.TableTwoTextBox120 = New System.Windows.Forms.TextBox()
        Me.label97 = New System.Windows.Forms.Label()
        Me.TableTwoTextBox144 = New System.Windows.Forms.TextBox()
        Me.label98 = New System.Windows.Forms.Label()
        Me.TableTwoTextBox148 = New System.Windows.Forms.TextBox()
        Me.label99 = New System.Windows.Forms.Label()
        Me.button9 = New System.Windows.Forms.Button()
        Me.button10 = New System.Windows.Forms.Button()
        Me.label100 = New System.Windows.Forms.Label()
        Me.TableThreeTextBox0 = New System.Windows.Forms.TextBox()
        Me.label101 = New System.Windows.Forms.Label()
        Me.TableThreeTextBox12 = New System.Windows.Forms.TextBox()
        Me.label102 = New System.Windows.Forms.Label()
        Me.TableThreeTextBox24 = New System.Windows.Forms.TextBox()
        Me.label103 = New System.Windows.Forms.Label()
        Me.TableThreeTextBox36 = New System.Windows.Forms.TextBox()
        Me.label104 = New System.Windows.Forms.Label()
        Me.TableThreeTextBox44 = New System.Windows.Forms.TextBox()
        Me.label105 = New System.Windows.Forms.Label()
        Me.TableThreeTextBox48 = New System.Windows.Forms.TextBox()
        Me.label106 = New System.Windows.Forms.Label()
        Me.TableThreeTextBox52 = New System.Windows.Forms.TextBox()
        Me.label107 = New System.Windows.Forms.Label()
        Me.TableThreeTextBox56 = New System.Windows.Forms.TextBox()
        Me.label108 = New System.Windows.Forms.Label()
        Me.TableThreeTextBox80 = New System.Windows.Forms.TextBox()
        Me.label109 = New System.Windows.Forms.Label()
        Me.TableThreeTextBox84 = New System.Windows.Forms.TextBox()
        Me.label110 = New System.Windows.Forms.Label()
        Me.TableThreeTextBox108 = New System.Windows.Forms.TextBox()
        Me.label111 = New System.Windows.Forms.Label()
        Me.TableThreeTextBox112 = New System.Windows.Forms.TextBox()
        Me.label112 = New System.Windows.Forms.Label()
        Me.TableThreeTextBox116 = New System.Windows.Forms.TextBox()
        Me.label113 = New System.Windows.Forms.Label()
        Me.TableThreeTextBox120 = New System.Windows.Forms.TextBox()
        Me.label114 = New System.Windows.Forms.Label()
        Me.TableThreeTextBox144 = New System.Windows.Forms.TextBox()
        Me.label115 = New System.Windows.Forms.Label()
        Me.TableThreeTextBox148 = New System.Windows.Forms.TextBox()
        Me.label116 = New System.Windows.Forms.Label()
        Me.button11 = New System.Windows.Forms.Button()
        Me.button12 = New System.Windows.Forms.Button()
        Me.label117 = New System.Windows.Forms.Label()
        Me.FirstGroupTextBox0 = New System.Windows.Forms.TextBox()
        Me.label118 = New System.Windows.Forms.Label()
        Me.FirstGroupTextBox4 = New System.Windows.Forms.TextBox()
        Me.label119 = New System.Windows.Forms.Label()
        Me.FirstGroupTextBox10 = New System.Windows.Forms.TextBox()
        Me.label120 = New System.Windows.Forms.Label()
        Me.FirstGroupTextBox11 = New System.Windows.Forms.TextBox()
        Me.label121 = New System.Windows.Forms.Label()
        Me.FirstGroupTextBox14 = New System.Windows.Forms.TextBox()
        Me.label122 = New System.Windows.Forms.Label()
        Me.FirstGroupTextBox15 = New System.Windows.Forms.TextBox()
        Me.label123 = New System.Windows.Forms.Label()
        Me.FirstGroupTextBox16 = New System.Windows.Forms.TextBox()
        Me.label124 = New System.Windows.Forms.Label()
        Me.FirstGroupTextBox20 = New System.Windows.Forms.TextBox()
        Me.label125 = New System.Windows.Forms.Label()
        Me.FirstGroupTextBox24 = New System.Windows.Forms.TextBox()
        Me.label126 = New System.Windows.Forms.Label()
        Me.FirstGroupTextBox36 = New System.Windows.Forms.TextBox()
        Me.label127 = New System.Windows.Forms.Label()
        Me.FirstGroupTextBox40 = New System.Windows.Forms.TextBox()
        Me.label128 = New System.Windows.Forms.Label()
        Me.FirstGroupTextBox52 = New System.Windows.Forms.TextBox()
        Me.label129 = New System.Windows.Forms.Label()
        Me.button13 = New System.Windows.Forms.Button()
        Me.button14 = New System.Windows.Forms.Button()
        Me.label130 = New System.Windows.Forms.Label()
        Me.SecondGroupTextBox0 = New System.Windows.Forms.TextBox()
        Me.label131 = New System.Windows.Forms.Label()
        Me.SecondGroupTextBox4 = New System.Windows.Forms.TextBox()
        Me.label132 = New System.Windows.Forms.Label()
        Me.SecondGroupTextBox10 = New System.Windows.Forms.TextBox()
        Me.label133 = New System.Windows.Forms.Label()
        Me.SecondGroupTextBox11 = New System.Windows.Forms.TextBox()
        Me.label134 = New System.Windows.Forms.Label()
        Me.SecondGroupTextBox14 = New System.Windows.Forms.TextBox()
        Me.label135 = New System.Windows.Forms.Label()
        Me.SecondGroupTextBox15 = New System.Windows.Forms.TextBox()
        Me.label136 = New System.Windows.Forms.Label()
        Me.SecondGroupTextBox16 = New System.Windows.Forms.TextBox()
        Me.label137 = New System.Windows.Forms.Label()
        Me.SecondGroupTextBox20 = New System.Windows.Forms.TextBox()
        Me.label138 = New System.Windows.Forms.Label()
        Me.SecondGroupTextBox24 = New System.Windows.Forms.TextBox()
        Me.label139 = New System.Windows.Forms.Label()
        Me.SecondGroupTextBox36 = New System.Windows.Forms.TextBox()
        Me.label140 = New System.Windows.Forms.Label()
        Me.SecondGroupTextBox40 = New System.Windows.Forms.TextBox()
        Me.label141 = New System.Windows.Forms.Label()
        Me.SecondGroupTextBox52 = New System.Windows.Forms.TextBox()
        Me.label142 = New System.Windows.Forms.Label()
        Me.button15 = New System.Windows.Forms.Button()
        Me.button16 = New System.Windows.Forms.Button()
        Me.label143 = New System.Windows.Forms.Label()
        Me.ThirdGroupTextBox0 = New System.Windows.Forms.TextBox()
        Me.label144 = New System.Windows.Forms.Label()
        Me.ThirdGroupTextBox4 = New System.Windows.Forms.TextBox()
        Me.label145 = New System.Windows.Forms.Label()
        Me.ThirdGroupTextBox10 = New System.Windows.Forms.TextBox()
        Me.label146 = New System.Windows.Forms.Label()
        Me.ThirdGroupTextBox11 = New System.Windows.Forms.TextBox()
        Me.label147 = New System.Windows.Forms.Label()
        Me.ThirdGroupTextBox14 = New System.Windows.Forms.TextBox()
        Me.label148 = New System.Windows.Forms.Label()
        Me.ThirdGroupTextBox15 = New System.Windows.Forms.TextBox()
        Me.label149 = New System.Windows.Forms.Label()
        Me.ThirdGroupTextBox16 = New System.Windows.Forms.TextBox()
        Me.label150 = New System.Windows.Forms.Label()
        Me.ThirdGroupTextBox20 = New System.Windows.Forms.TextBox()
        Me.label151 = New System.Windows.Forms.Label()
        Me.ThirdGroupTextBox24 = New System.Windows.Forms.TextBox()
        Me.label152 = New System.Windows.Forms.Label()
        Me.ThirdGroupTextBox36 = New System.Windows.Forms.TextBox()
        Me.label153 = New System.Windows.Forms.Label()
        Me.ThirdGroupTextBox40 = New System.Windows.Forms.TextBox()
        Me.label154 = New System.Windows.Forms.Label()
        Me.ThirdGroupTextBox52 = New System.Windows.Forms.TextBox()
        Me.label155 = New System.Windows.Forms.Label()
        Me.button17 = New System.Windows.Forms.Button()
        Me.button18 = New System.Windows.Forms.Button()
        Me.label156 = New System.Windows.Forms.Label()
        Me.FourthGroupTextBox0 = New System.Windows.Forms.TextBox()
        Me.label157 = New System.Windows.Forms.Label()
        Me.FourthGroupTextBox4 = New System.Windows.Forms.TextBox()
        Me.label158 = New System.Windows.Forms.Label()
        Me.FourthGroupTextBox10 = New System.Windows.Forms.TextBox()
        Me.label159 = New System.Windows.Forms.Label()
        Me.FourthGroupTextBox11 = New System.Windows.Forms.TextBox()
        Me.label160 = New System.Windows.Forms.Label()
        Me.FourthGroupTextBox14 = New System.Windows.Forms.TextBox()
        Me.label161 = New System.Windows.Forms.Label()
        Me.FourthGroupTextBox15 = New System.Windows.Forms.TextBox()
        Me.label162 = New System.Windows.Forms.Label()
        Me.FourthGroupTextBox16 = New System.Windows.Forms.TextBox()
        Me.label163 = New System.Windows.Forms.Label()
        Me.FourthGroupTextBox20 = New System.Windows.Forms.TextBox()
        Me.label164 = New System.Windows.Forms.Label()
        Me.FourthGroupTextBox24 = New System.Windows.Forms.TextBox()
        Me.label165 = New System.Windows.Forms.Label()
        Me.FourthGroupTextBox36 = New System.Windows.Forms.TextBox()
        Me.label166 = New System.Windows.Forms.Label()
        Me.FourthGroupTextBox48 = New System.Windows.Forms.TextBox()
        Me.label167 = New System.Windows.Forms.Label()
        Me.FourthGroupTextBox52 = New System.Windows.Forms.TextBox()
        Me.label168 = New System.Windows.Forms.Label()
        Me.button19 = New System.Windows.Forms.Button()
        Me.button20 = New System.Windows.Forms.Button()
        Me.label169 = New System.Windows.Forms.Label()
        Me.FifthGroupTextBox0 = New System.Windows.Forms.TextBox()
        Me.label170 = New System.Windows.Forms.Label()
        Me.FifthGroupTextBox4 = New System.Windows.Forms.TextBox()
        Me.label171 = New System.Windows.Forms.Label()
        Me.FifthGroupTextBox10 = New System.Windows.Forms.TextBox()
        Me.label172 = New System.Windows.Forms.Label()
        Me.FifthGroupTextBox11 = New System.Windows.Forms.TextBox()
        Me.label173 = New System.Windows.Forms.Label()
        Me.FifthGroupTextBox14 = New System.Windows.Forms.TextBox()
        Me.label174 = New System.Windows.Forms.Label()
        Me.FifthGroupTextBox15 = New System.Windows.Forms.TextBox()
        Me.label175 = New System.Windows.Forms.Label()
        Me.FifthGroupTextBox16 = New System.Windows.Forms.TextBox()
        Me.label176 = New System.Windows.Forms.Label()
        Me.FifthGroupTextBox20 = New System.Windows.Forms.TextBox()
        Me.label177 = New System.Windows.Forms.Label()
        Me.FifthGroupTextBox24 = New System.Windows.Forms.TextBox()
        Me.label178 = New System.Windows.Forms.Label()
        Me.FifthGroupTextBox36 = New System.Windows.Forms.TextBox()
        Me.label179 = New System.Windows.Forms.Label()
        Me.FifthGroupTextBox40 = New System.Windows.Forms.TextBox()
        Me.label180 = New System.Windows.Forms.Label()
        Me.FifthGroupTextBox52 = New System.Windows.Forms.TextBox()
        Me.label181 = New System.Windows.Forms.Label()
        Me.button21 = New System.Windows.Forms.Button()
        Me.button22 = New System.Windows.Forms.Button()
        Me.label182 = New System.Windows.Forms.Label()
        Me.SixthGroupTextBox0 = New System.Windows.Forms.TextBox()
        Me.label183 = New System.Windows.Forms.Label()
        Me.SixthGroupTextBox4 = New System.Windows.Forms.TextBox()
        Me.label184 = New System.Windows.Forms.Label()
        Me.SixthGroupTextBox10 = New System.Windows.Forms.TextBox()
        Me.label185 = New System.Windows.Forms.Label()
        Me.SixthGroupTextBox11 = New System.Windows.Forms.TextBox()
        Me.label186 = New System.Windows.Forms.Label()
        Me.SixthGroupTextBox14 = New System.Windows.Forms.TextBox()
        Me.label187 = New System.Windows.Forms.Label()
        Me.SixthGroupTextBox15 = New System.Windows.Forms.TextBox()
        Me.label188 = New System.Windows.Forms.Label()
        Me.SixthGroupTextBox16 = New System.Windows.Forms.TextBox()
        Me.label189 = New System.Windows.Forms.Label()
        Me.SixthGroupTextBox20 = New System.Windows.Forms.TextBox()
        Me.label190 = New System.Windows.Forms.Label()
        Me.SixthGroupTextBox24 = New System.Windows.Forms.TextBox()
        Me.label191 = New System.Windows.Forms.Label()
        Me.SixthGroupTextBox36 = New System.Windows.Forms.TextBox()
        Me.label192 = New System.Windows.Forms.Label()
        Me.SixthGroupTextBox40 = New System.Windows.Forms.TextBox()
        Me.label193 = New System.Windows.Forms.Label()
        Me.SixthGroupTextBox52 = New System.Windows.Forms.TextBox()
        Me.button23 = New System.Windows.Forms.Button()
        Me.button24 = New System.Windows.Forms.Button()
        Me.InchesTextBox = New System.Windows.Forms.TextBox()
        Me.MetersTextBox = New System.Windows.Forms.TextBox()
        Me.DiameterTextBox = New System.Windows.Forms.TextBox()
        Me.RadiusTextBox = New System.Windows.Forms.TextBox()
        Me.PlainBox1 = New System.Windows.Forms.TextBox()
        Me.PlainBox2 = New System.Windows.Forms.TextBox()
        Me.PlainBox3 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.toolStrip1.SuspendLayout()
        Me.tabControl1.SuspendLayout()
        Me.tabPage1.SuspendLayout()
        Me.tabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'toolStrip1
        '
        Me.toolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.toolStripButton1, Me.toolStripButton2, Me.toolStripButton4, Me.toolStripButton5})
        Me.toolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.toolStrip1.Name = "toolStrip1"
        Me.toolStrip1.Size = New System.Drawing.Size(1040, 25)
        Me.toolStrip1.TabIndex = 0
        Me.toolStrip1.Text = "toolStrip1"
        '
        'toolStripButton1
        '
        Me.toolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.toolStripButton1.Name = "toolStripButton1"
        Me.toolStripButton1.Size = New System.Drawing.Size(40, 22)
        Me.toolStripButton1.Text = "Read"
        '
        'toolStripButton2
        '
        Me.toolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.toolStripButton2.Name = "toolStripButton2"
        Me.toolStripButton2.Size = New System.Drawing.Size(40, 22)
        Me.toolStripButton2.Text = "Write"
        '
        'toolStripButton4
        '
        Me.toolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.toolStripButton4.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.saveXFGValuesToolStripMenuItem, Me.saveXRGValuesToolStripMenuItem})
        Me.toolStripButton4.Name = "toolStripButton4"
        Me.toolStripButton4.Size = New System.Drawing.Size(53, 22)
        Me.toolStripButton4.Text = "Export"
        '
        'saveXFGValuesToolStripMenuItem
        '
        Me.saveXFGValuesToolStripMenuItem.Name = "saveXFGValuesToolStripMenuItem"
        Me.saveXFGValuesToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.saveXFGValuesToolStripMenuItem.Text = "Table 1"
        '
        'saveXRGValuesToolStripMenuItem
        '
        Me.saveXRGValuesToolStripMenuItem.Name = "saveXRGValuesToolStripMenuItem"
        Me.saveXRGValuesToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.saveXRGValuesToolStripMenuItem.Text = "Table 2"
        '
        'toolStripButton5
        '
        Me.toolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.toolStripButton5.Name = "toolStripButton5"
        Me.toolStripButton5.Size = New System.Drawing.Size(36, 22)
        Me.toolStripButton5.Text = "Help"
        '
        'tabControl1
        '
        Me.tabControl1.Controls.Add(Me.tabPage1)
        Me.tabControl1.Controls.Add(Me.tabPage2)
        Me.tabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabControl1.Location = New System.Drawing.Point(0, 25)
        Me.tabControl1.Name = "tabControl1"
        Me.tabControl1.SelectedIndex = 0
        Me.tabControl1.Size = New System.Drawing.Size(1040, 715)
        Me.tabControl1.TabIndex = 1
        '
        'tabPage1
        '
        Me.tabPage1.AutoScroll = True
        Me.tabPage1.Controls.Add(Me.label11)
        Me.tabPage1.Controls.Add(Me.button1)
        Me.tabPage1.Controls.Add(Me.button2)
        Me.tabPage1.Controls.Add(Me.label12)
        Me.tabPage1.Controls.Add(Me.SettingsComboBox0)
        Me.tabPage1.Controls.Add(Me.label13)
        Me.tabPage1.Controls.Add(Me.SettingsComboBox4)
        Me.tabPage1.Controls.Add(Me.label14)
        Me.tabPage1.Controls.Add(Me.SettingsComboBox8)
        Me.tabPage1.Controls.Add(Me.label15)
        Me.tabPage1.Controls.Add(Me.SettingsComboBox16)
        Me.tabPage1.Controls.Add(Me.label16)
        Me.tabPage1.Controls.Add(Me.SettingsTextBox24)
        Me.tabPage1.Controls.Add(Me.label17)
        Me.tabPage1.Controls.Add(Me.SettingsComboBox28)
        Me.tabPage1.Controls.Add(Me.label18)
        Me.tabPage1.Controls.Add(Me.SettingsComboBox29)
        Me.tabPage1.Controls.Add(Me.label19)
        Me.tabPage1.Controls.Add(Me.SettingsTextBox32)
        Me.tabPage1.Controls.Add(Me.label20)
        Me.tabPage1.Controls.Add(Me.SettingsTextBox36)
        Me.tabPage1.Controls.Add(Me.label21)
        Me.tabPage1.Controls.Add(Me.SettingsTextBox40)
        Me.tabPage1.Controls.Add(Me.label22)
        Me.tabPage1.Controls.Add(Me.SettingsTextBox44)
        Me.tabPage1.Controls.Add(Me.label23)
        Me.tabPage1.Controls.Add(Me.SettingsTextBox52)
        Me.tabPage1.Controls.Add(Me.label24)
        Me.tabPage1.Controls.Add(Me.SettingsTextBox56)
        Me.tabPage1.Controls.Add(Me.label25)
        Me.tabPage1.Controls.Add(Me.SettingsTextBox700)
        Me.tabPage1.Controls.Add(Me.label26)
        Me.tabPage1.Controls.Add(Me.SettingsTextBox712)
        Me.tabPage1.Controls.Add(Me.label27)
        Me.tabPage1.Controls.Add(Me.SettingsTextBox716)
        Me.tabPage1.Controls.Add(Me.label28)
        Me.tabPage1.Controls.Add(Me.SettingsTextBox752)
        Me.tabPage1.Controls.Add(Me.label29)
        Me.tabPage1.Controls.Add(Me.SettingsTextBox3168)
        Me.tabPage1.Controls.Add(Me.label30)
        Me.tabPage1.Controls.Add(Me.button3)
        Me.tabPage1.Controls.Add(Me.button4)
        Me.tabPage1.Controls.Add(Me.label31)
        Me.tabPage1.Controls.Add(Me.OptionsComboBox0)
        Me.tabPage1.Controls.Add(Me.label32)
        Me.tabPage1.Controls.Add(Me.OptionsComboBox4)
        Me.tabPage1.Controls.Add(Me.label33)
        Me.tabPage1.Controls.Add(Me.OptionsComboBox8)
        Me.tabPage1.Controls.Add(Me.label34)
        Me.tabPage1.Controls.Add(Me.OptionsComboBox16)
        Me.tabPage1.Controls.Add(Me.label35)
        Me.tabPage1.Controls.Add(Me.OptionsTextBox24)
        Me.tabPage1.Controls.Add(Me.label36)
        Me.tabPage1.Controls.Add(Me.OptionsComboBox28)
        Me.tabPage1.Controls.Add(Me.label37)
        Me.tabPage1.Controls.Add(Me.OptionsComboBox29)
        Me.tabPage1.Controls.Add(Me.label38)
        Me.tabPage1.Controls.Add(Me.OptionsTextBox32)
        Me.tabPage1.Controls.Add(Me.label39)
        Me.tabPage1.Controls.Add(Me.OptionsTextBox36)
        Me.tabPage1.Controls.Add(Me.label40)
        Me.tabPage1.Controls.Add(Me.OptionsTextBox40)
        Me.tabPage1.Controls.Add(Me.label41)
        Me.tabPage1.Controls.Add(Me.OptionsTextBox44)
        Me.tabPage1.Controls.Add(Me.label42)
        Me.tabPage1.Controls.Add(Me.OptionsTextBox52)
        Me.tabPage1.Controls.Add(Me.label43)
        Me.tabPage1.Controls.Add(Me.OptionsTextBox56)
        Me.tabPage1.Controls.Add(Me.label44)
        Me.tabPage1.Controls.Add(Me.OptionsTextBox700)
        Me.tabPage1.Controls.Add(Me.label45)
        Me.tabPage1.Controls.Add(Me.OptionsTextBox712)
        Me.tabPage1.Controls.Add(Me.label46)
        Me.tabPage1.Controls.Add(Me.OptionsTextBox716)
        Me.tabPage1.Controls.Add(Me.label47)
        Me.tabPage1.Controls.Add(Me.OptionsTextBox752)
        Me.tabPage1.Controls.Add(Me.label48)
        Me.tabPage1.Controls.Add(Me.OptionsTextBox7696)
        Me.tabPage1.Controls.Add(Me.label49)
        Me.tabPage1.Controls.Add(Me.button5)
        Me.tabPage1.Controls.Add(Me.button6)
        Me.tabPage1.Controls.Add(Me.label50)
        Me.tabPage1.Controls.Add(Me.LayoutComboBox0)
        Me.tabPage1.Controls.Add(Me.label51)
        Me.tabPage1.Controls.Add(Me.LayoutComboBox4)
        Me.tabPage1.Controls.Add(Me.label52)
        Me.tabPage1.Controls.Add(Me.LayoutComboBox8)
        Me.tabPage1.Controls.Add(Me.label53)
        Me.tabPage1.Controls.Add(Me.LayoutComboBox16)
        Me.tabPage1.Controls.Add(Me.label54)
        Me.tabPage1.Controls.Add(Me.LayoutTextBox24)
        Me.tabPage1.Controls.Add(Me.label55)
        Me.tabPage1.Controls.Add(Me.LayoutComboBox28)
        Me.tabPage1.Controls.Add(Me.label56)
        Me.tabPage1.Controls.Add(Me.LayoutComboBox29)
        Me.tabPage1.Controls.Add(Me.label57)
        Me.tabPage1.Controls.Add(Me.LayoutTextBox32)
        Me.tabPage1.Controls.Add(Me.label58)
        Me.tabPage1.Controls.Add(Me.LayoutTextBox36)
        Me.tabPage1.Controls.Add(Me.label59)
        Me.tabPage1.Controls.Add(Me.LayoutTextBox40)
        Me.tabPage1.Controls.Add(Me.label60)
        Me.tabPage1.Controls.Add(Me.LayoutTextBox44)
        Me.tabPage1.Controls.Add(Me.label61)
        Me.tabPage1.Controls.Add(Me.LayoutTextBox52)
        Me.tabPage1.Controls.Add(Me.label62)
        Me.tabPage1.Controls.Add(Me.LayoutTextBox56)
        Me.tabPage1.Controls.Add(Me.label63)
        Me.tabPage1.Controls.Add(Me.LayoutTextBox524)
        Me.tabPage1.Controls.Add(Me.label64)
        Me.tabPage1.Controls.Add(Me.LayoutTextBox528)
        Me.tabPage1.Controls.Add(Me.label65)
        Me.tabPage1.Controls.Add(Me.LayoutTextBox548)
        Me.tabPage1.Controls.Add(Me.label66)
        Me.tabPage1.Controls.Add(Me.LayoutTextBox600)
        Me.tabPage1.Controls.Add(Me.label67)
        Me.tabPage1.Controls.Add(Me.LayoutTextBox4016)
        Me.tabPage1.Controls.Add(Me.label68)
        Me.tabPage1.Controls.Add(Me.button7)
        Me.tabPage1.Controls.Add(Me.label69)
        Me.tabPage1.Controls.Add(Me.TableOneTextBox0)
        Me.tabPage1.Controls.Add(Me.label70)
        Me.tabPage1.Controls.Add(Me.TableOneTextBox12)
        Me.tabPage1.Controls.Add(Me.label71)
        Me.tabPage1.Controls.Add(Me.TableOneTextBox64)
        Me.tabPage1.Controls.Add(Me.label72)
        Me.tabPage1.Controls.Add(Me.TableOneTextBox84)
        Me.tabPage1.Controls.Add(Me.label73)
        Me.tabPage1.Controls.Add(Me.TableOneTextBox84Mirror)
        Me.tabPage1.Controls.Add(Me.label74)
        Me.tabPage1.Controls.Add(Me.TableOneTextBox88)
        Me.tabPage1.Controls.Add(Me.label75)
        Me.tabPage1.Controls.Add(Me.TableOneTextBox88Mirror)
        Me.tabPage1.Controls.Add(Me.label76)
        Me.tabPage1.Controls.Add(Me.TableOneTextBox92)
        Me.tabPage1.Controls.Add(Me.label77)
        Me.tabPage1.Controls.Add(Me.TableOneTextBox92Mirror)
        Me.tabPage1.Controls.Add(Me.label78)
        Me.tabPage1.Controls.Add(Me.TableOneTextBox96)
        Me.tabPage1.Controls.Add(Me.label79)
        Me.tabPage1.Controls.Add(Me.TableOneTextBox96Mirror)
        Me.tabPage1.Controls.Add(Me.label80)
        Me.tabPage1.Controls.Add(Me.TableOneTextBox120)
        Me.tabPage1.Controls.Add(Me.label81)
        Me.tabPage1.Controls.Add(Me.TableOneTextBox124)
        Me.tabPage1.Controls.Add(Me.label82)
        Me.tabPage1.Controls.Add(Me.button8)
        Me.tabPage1.Controls.Add(Me.label83)
        Me.tabPage1.Controls.Add(Me.TableTwoTextBox0)
        Me.tabPage1.Controls.Add(Me.label84)
        Me.tabPage1.Controls.Add(Me.TableTwoTextBox12)
        Me.tabPage1.Controls.Add(Me.label85)
        Me.tabPage1.Controls.Add(Me.TableTwoTextBox24)
        Me.tabPage1.Controls.Add(Me.label86)
        Me.tabPage1.Controls.Add(Me.TableTwoTextBox36)
        Me.tabPage1.Controls.Add(Me.label87)
        Me.tabPage1.Controls.Add(Me.TableTwoTextBox44)
        Me.tabPage1.Controls.Add(Me.label88)
        Me.tabPage1.Controls.Add(Me.TableTwoTextBox48)
        Me.tabPage1.Controls.Add(Me.label89)
        Me.tabPage1.Controls.Add(Me.TableTwoTextBox52)
        Me.tabPage1.Controls.Add(Me.label90)
        Me.tabPage1.Controls.Add(Me.TableTwoTextBox56)
        Me.tabPage1.Controls.Add(Me.label91)
        Me.tabPage1.Controls.Add(Me.TableTwoTextBox80)
        Me.tabPage1.Controls.Add(Me.label92)
        Me.tabPage1.Controls.Add(Me.TableTwoTextBox84)
        Me.tabPage1.Controls.Add(Me.label93)
        Me.tabPage1.Controls.Add(Me.TableTwoTextBox108)
        Me.tabPage1.Controls.Add(Me.label94)
        Me.tabPage1.Controls.Add(Me.TableTwoTextBox112)
        Me.tabPage1.Controls.Add(Me.label95)
        Me.tabPage1.Controls.Add(Me.TableTwoTextBox116)
        Me.tabPage1.Controls.Add(Me.label96)
        Me.tabPage1.Controls.Add(Me.TableTwoTextBox120)
        Me.tabPage1.Controls.Add(Me.label97)
        Me.tabPage1.Controls.Add(Me.TableTwoTextBox144)
        Me.tabPage1.Controls.Add(Me.label98)
        Me.tabPage1.Controls.Add(Me.TableTwoTextBox148)
        Me.tabPage1.Controls.Add(Me.label99)
        Me.tabPage1.Controls.Add(Me.button9)
        Me.tabPage1.Controls.Add(Me.button10)
        Me.tabPage1.Controls.Add(Me.label100)
        Me.tabPage1.Controls.Add(Me.TableThreeTextBox0)
        Me.tabPage1.Controls.Add(Me.label101)
        Me.tabPage1.Controls.Add(Me.TableThreeTextBox12)
        Me.tabPage1.Controls.Add(Me.label102)
        Me.tabPage1.Controls.Add(Me.TableThreeTextBox24)
        Me.tabPage1.Controls.Add(Me.label103)
        Me.tabPage1.Controls.Add(Me.TableThreeTextBox36)
        Me.tabPage1.Controls.Add(Me.label104)
        Me.tabPage1.Controls.Add(Me.TableThreeTextBox44)
        Me.tabPage1.Controls.Add(Me.label105)
        Me.tabPage1.Controls.Add(Me.TableThreeTextBox48)
        Me.tabPage1.Controls.Add(Me.label106)
        Me.tabPage1.Controls.Add(Me.TableThreeTextBox52)
        Me.tabPage1.Controls.Add(Me.label107)
        Me.tabPage1.Controls.Add(Me.TableThreeTextBox56)
        Me.tabPage1.Controls.Add(Me.label108)
        Me.tabPage1.Controls.Add(Me.TableThreeTextBox80)
        Me.tabPage1.Controls.Add(Me.label109)
        Me.tabPage1.Controls.Add(Me.TableThreeTextBox84)
        Me.tabPage1.Controls.Add(Me.label110)
        Me.tabPage1.Controls.Add(Me.TableThreeTextBox108)
        Me.tabPage1.Controls.Add(Me.label111)
        Me.tabPage1.Controls.Add(Me.TableThreeTextBox112)
        Me.tabPage1.Controls.Add(Me.label112)
        Me.tabPage1.Controls.Add(Me.TableThreeTextBox116)
        Me.tabPage1.Controls.Add(Me.label113)
        Me.tabPage1.Controls.Add(Me.TableThreeTextBox120)
        Me.tabPage1.Controls.Add(Me.label114)
        Me.tabPage1.Controls.Add(Me.TableThreeTextBox144)
        Me.tabPage1.Controls.Add(Me.label115)
        Me.tabPage1.Controls.Add(Me.TableThreeTextBox148)
        Me.tabPage1.Controls.Add(Me.button23)
        Me.tabPage1.Controls.Add(Me.button24)
        Me.tabPage1.Controls.Add(Me.InchesTextBox)
        Me.tabPage1.Controls.Add(Me.MetersTextBox)
        Me.tabPage1.Controls.Add(Me.DiameterTextBox)
        Me.tabPage1.Controls.Add(Me.RadiusTextBox)
        Me.tabPage1.Controls.Add(Me.PlainBox1)
        Me.tabPage1.Controls.Add(Me.PlainBox2)
        Me.tabPage1.Controls.Add(Me.PlainBox3)
        Me.tabPage1.Controls.Add(Me.Label1)
        Me.tabPage1.Controls.Add(Me.Label2)
        Me.tabPage1.Controls.Add(Me.Label3)
        Me.tabPage1.Controls.Add(Me.Label4)
        Me.tabPage1.Controls.Add(Me.Label5)
        Me.tabPage1.Controls.Add(Me.Label6)
        Me.tabPage1.Controls.Add(Me.Label7)
        Me.tabPage1.Controls.Add(Me.Label8)
        Me.tabPage1.Controls.Add(Me.Label9)
        Me.tabPage1.Controls.Add(Me.Label10)
        Me.tabPage1.Location = New System.Drawing.Point(4, 22)
        Me.tabPage1.Name = "tabPage1"
        Me.tabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPage1.Size = New System.Drawing.Size(1032, 689)
        Me.tabPage1.TabIndex = 0
        Me.tabPage1.Text = "tabPage1"
        Me.tabPage1.UseVisualStyleBackColor = True
        '
        'tabPage2
        '
        Me.tabPage2.AutoScroll = True
        Me.tabPage2.Controls.Add(Me.label116)
        Me.tabPage2.Controls.Add(Me.button11)
        Me.tabPage2.Controls.Add(Me.button12)
        Me.tabPage2.Controls.Add(Me.label117)
        Me.tabPage2.Controls.Add(Me.FirstGroupTextBox0)
        Me.tabPage2.Controls.Add(Me.label118)
        Me.tabPage2.Controls.Add(Me.FirstGroupTextBox4)
        Me.tabPage2.Controls.Add(Me.label119)
        Me.tabPage2.Controls.Add(Me.FirstGroupTextBox10)
        Me.tabPage2.Controls.Add(Me.label120)
        Me.tabPage2.Controls.Add(Me.FirstGroupTextBox11)
        Me.tabPage2.Controls.Add(Me.label121)
        Me.tabPage2.Controls.Add(Me.FirstGroupTextBox14)
        Me.tabPage2.Controls.Add(Me.label122)
        Me.tabPage2.Controls.Add(Me.FirstGroupTextBox15)
        Me.tabPage2.Controls.Add(Me.label123)
        Me.tabPage2.Controls.Add(Me.FirstGroupTextBox16)
        Me.tabPage2.Controls.Add(Me.label124)
        Me.tabPage2.Controls.Add(Me.FirstGroupTextBox20)
        Me.tabPage2.Controls.Add(Me.label125)
        Me.tabPage2.Controls.Add(Me.FirstGroupTextBox24)
        Me.tabPage2.Controls.Add(Me.label126)
        Me.tabPage2.Controls.Add(Me.FirstGroupTextBox36)
        Me.tabPage2.Controls.Add(Me.label127)
        Me.tabPage2.Controls.Add(Me.FirstGroupTextBox40)
        Me.tabPage2.Controls.Add(Me.label128)
        Me.tabPage2.Controls.Add(Me.FirstGroupTextBox52)
        Me.tabPage2.Controls.Add(Me.label129)
        Me.tabPage2.Controls.Add(Me.button13)
        Me.tabPage2.Controls.Add(Me.button14)
        Me.tabPage2.Controls.Add(Me.label130)
        Me.tabPage2.Controls.Add(Me.SecondGroupTextBox0)
        Me.tabPage2.Controls.Add(Me.label131)
        Me.tabPage2.Controls.Add(Me.SecondGroupTextBox4)
        Me.tabPage2.Controls.Add(Me.label132)
        Me.tabPage2.Controls.Add(Me.SecondGroupTextBox10)
        Me.tabPage2.Controls.Add(Me.label133)
        Me.tabPage2.Controls.Add(Me.SecondGroupTextBox11)
        Me.tabPage2.Controls.Add(Me.label134)
        Me.tabPage2.Controls.Add(Me.SecondGroupTextBox14)
        Me.tabPage2.Controls.Add(Me.label135)
        Me.tabPage2.Controls.Add(Me.SecondGroupTextBox15)
        Me.tabPage2.Controls.Add(Me.label136)
        Me.tabPage2.Controls.Add(Me.SecondGroupTextBox16)
        Me.tabPage2.Controls.Add(Me.label137)
        Me.tabPage2.Controls.Add(Me.SecondGroupTextBox20)
        Me.tabPage2.Controls.Add(Me.label138)
        Me.tabPage2.Controls.Add(Me.SecondGroupTextBox24)
        Me.tabPage2.Controls.Add(Me.label139)
        Me.tabPage2.Controls.Add(Me.SecondGroupTextBox36)
        Me.tabPage2.Controls.Add(Me.label140)
        Me.tabPage2.Controls.Add(Me.SecondGroupTextBox40)
        Me.tabPage2.Controls.Add(Me.label141)
        Me.tabPage2.Controls.Add(Me.SecondGroupTextBox52)
        Me.tabPage2.Controls.Add(Me.label142)
        Me.tabPage2.Controls.Add(Me.button15)
        Me.tabPage2.Controls.Add(Me.button16)
        Me.tabPage2.Controls.Add(Me.label143)
        Me.tabPage2.Controls.Add(Me.ThirdGroupTextBox0)
        Me.tabPage2.Controls.Add(Me.label144)
        Me.tabPage2.Controls.Add(Me.ThirdGroupTextBox4)
        Me.tabPage2.Controls.Add(Me.label145)
        Me.tabPage2.Controls.Add(Me.ThirdGroupTextBox10)
        Me.tabPage2.Controls.Add(Me.label146)
        Me.tabPage2.Controls.Add(Me.ThirdGroupTextBox11)
        Me.tabPage2.Controls.Add(Me.label147)
        Me.tabPage2.Controls.Add(Me.ThirdGroupTextBox14)
        Me.tabPage2.Controls.Add(Me.label148)
        Me.tabPage2.Controls.Add(Me.ThirdGroupTextBox15)
        Me.tabPage2.Controls.Add(Me.label149)
        Me.tabPage2.Controls.Add(Me.ThirdGroupTextBox16)
        Me.tabPage2.Controls.Add(Me.label150)
        Me.tabPage2.Controls.Add(Me.ThirdGroupTextBox20)
        Me.tabPage2.Controls.Add(Me.label151)
        Me.tabPage2.Controls.Add(Me.ThirdGroupTextBox24)
        Me.tabPage2.Controls.Add(Me.label152)
        Me.tabPage2.Controls.Add(Me.ThirdGroupTextBox36)
        Me.tabPage2.Controls.Add(Me.label153)
        Me.tabPage2.Controls.Add(Me.ThirdGroupTextBox40)
        Me.tabPage2.Controls.Add(Me.label154)
        Me.tabPage2.Controls.Add(Me.ThirdGroupTextBox52)
        Me.tabPage2.Controls.Add(Me.label155)
        Me.tabPage2.Controls.Add(Me.button17)
        Me.tabPage2.Controls.Add(Me.button18)
        Me.tabPage2.Controls.Add(Me.label156)
        Me.tabPage2.Controls.Add(Me.FourthGroupTextBox0)
        Me.tabPage2.Controls.Add(Me.label157)
        Me.tabPage2.Controls.Add(Me.FourthGroupTextBox4)
        Me.tabPage2.Controls.Add(Me.label158)
        Me.tabPage2.Controls.Add(Me.FourthGroupTextBox10)
        Me.tabPage2.Controls.Add(Me.label159)
        Me.tabPage2.Controls.Add(Me.FourthGroupTextBox11)
        Me.tabPage2.Controls.Add(Me.label160)
        Me.tabPage2.Controls.Add(Me.FourthGroupTextBox14)
        Me.tabPage2.Controls.Add(Me.label161)
        Me.tabPage2.Controls.Add(Me.FourthGroupTextBox15)
        Me.tabPage2.Controls.Add(Me.label162)
        Me.tabPage2.Controls.Add(Me.FourthGroupTextBox16)
        Me.tabPage2.Controls.Add(Me.label163)
        Me.tabPage2.Controls.Add(Me.FourthGroupTextBox20)
        Me.tabPage2.Controls.Add(Me.label164)
        Me.tabPage2.Controls.Add(Me.FourthGroupTextBox24)
        Me.tabPage2.Controls.Add(Me.label165)
        Me.tabPage2.Controls.Add(Me.FourthGroupTextBox36)
        Me.tabPage2.Controls.Add(Me.label166)
        Me.tabPage2.Controls.Add(Me.FourthGroupTextBox48)
        Me.tabPage2.Controls.Add(Me.label167)
        Me.tabPage2.Controls.Add(Me.FourthGroupTextBox52)
        Me.tabPage2.Controls.Add(Me.label168)
        Me.tabPage2.Controls.Add(Me.button19)
        Me.tabPage2.Controls.Add(Me.button20)
        Me.tabPage2.Controls.Add(Me.label169)
        Me.tabPage2.Controls.Add(Me.FifthGroupTextBox0)
        Me.tabPage2.Controls.Add(Me.label170)
        Me.tabPage2.Controls.Add(Me.FifthGroupTextBox4)
        Me.tabPage2.Controls.Add(Me.label171)
        Me.tabPage2.Controls.Add(Me.FifthGroupTextBox10)
        Me.tabPage2.Controls.Add(Me.label172)
        Me.tabPage2.Controls.Add(Me.FifthGroupTextBox11)
        Me.tabPage2.Controls.Add(Me.label173)
        Me.tabPage2.Controls.Add(Me.FifthGroupTextBox14)
        Me.tabPage2.Controls.Add(Me.label174)
        Me.tabPage2.Controls.Add(Me.FifthGroupTextBox15)
        Me.tabPage2.Controls.Add(Me.label175)
        Me.tabPage2.Controls.Add(Me.FifthGroupTextBox16)
        Me.tabPage2.Controls.Add(Me.label176)
        Me.tabPage2.Controls.Add(Me.FifthGroupTextBox20)
        Me.tabPage2.Controls.Add(Me.label177)
        Me.tabPage2.Controls.Add(Me.FifthGroupTextBox24)
        Me.tabPage2.Controls.Add(Me.label178)
        Me.tabPage2.Controls.Add(Me.FifthGroupTextBox36)
        Me.tabPage2.Controls.Add(Me.label179)
        Me.tabPage2.Controls.Add(Me.FifthGroupTextBox40)
        Me.tabPage2.Controls.Add(Me.label180)
        Me.tabPage2.Controls.Add(Me.FifthGroupTextBox52)
        Me.tabPage2.Controls.Add(Me.label181)
        Me.tabPage2.Controls.Add(Me.button21)
        Me.tabPage2.Controls.Add(Me.button22)
        Me.tabPage2.Controls.Add(Me.label182)
        Me.tabPage2.Controls.Add(Me.SixthGroupTextBox0)
        Me.tabPage2.Controls.Add(Me.label183)
        Me.tabPage2.Controls.Add(Me.SixthGroupTextBox4)
        Me.tabPage2.Controls.Add(Me.label184)
        Me.tabPage2.Controls.Add(Me.SixthGroupTextBox10)
        Me.tabPage2.Controls.Add(Me.label185)
        Me.tabPage2.Controls.Add(Me.SixthGroupTextBox11)
        Me.tabPage2.Controls.Add(Me.label186)
        Me.tabPage2.Controls.Add(Me.SixthGroupTextBox14)
        Me.tabPage2.Controls.Add(Me.label187)
        Me.tabPage2.Controls.Add(Me.SixthGroupTextBox15)
        Me.tabPage2.Controls.Add(Me.label188)
        Me.tabPage2.Controls.Add(Me.SixthGroupTextBox16)
        Me.tabPage2.Controls.Add(Me.label189)
        Me.tabPage2.Controls.Add(Me.SixthGroupTextBox20)
        Me.tabPage2.Controls.Add(Me.label190)
        Me.tabPage2.Controls.Add(Me.SixthGroupTextBox24)
        Me.tabPage2.Controls.Add(Me.label191)
        Me.tabPage2.Controls.Add(Me.SixthGroupTextBox36)
        Me.tabPage2.Controls.Add(Me.label192)
        Me.tabPage2.Controls.Add(Me.SixthGroupTextBox40)
        Me.tabPage2.Controls.Add(Me.label193)
        Me.tabPage2.Controls.Add(Me.SixthGroupTextBox52)
        Me.tabPage2.Location = New System.Drawing.Point(4, 22)
        Me.tabPage2.Name = "tabPage2"
        Me.tabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPage2.Size = New System.Drawing.Size(1032, 689)
        Me.tabPage2.TabIndex = 1
        Me.tabPage2.Text = "tabPage2"
        Me.tabPage2.UseVisualStyleBackColor = True
        '
        'label11
        '
        Me.label11.AutoSize = True
        Me.label11.Location = New System.Drawing.Point(6, 8)
        Me.label11.Name = "label11"
        Me.label11.Size = New System.Drawing.Size(52, 13)
        Me.label11.TabIndex = 0
        Me.label11.Text = "Settings"
        '
        'button1
        '
        Me.button1.Location = New System.Drawing.Point(6, 26)
        Me.button1.Name = "button1"
        Me.button1.Size = New System.Drawing.Size(75, 23)
        Me.button1.TabIndex = 1
        Me.button1.Text = "Export"
        Me.button1.UseVisualStyleBackColor = True
        '
        'button2
        '
        Me.button2.Location = New System.Drawing.Point(86, 26)
        Me.button2.Name = "button2"
        Me.button2.Size = New System.Drawing.Size(75, 23)
        Me.button2.TabIndex = 2
        Me.button2.Text = "Import"
        Me.button2.UseVisualStyleBackColor = True
        '
        'label12
        '
        Me.label12.AutoSize = True
        Me.label12.Location = New System.Drawing.Point(6, 61)
        Me.label12.Name = "label12"
        Me.label12.Size = New System.Drawing.Size(45, 13)
        Me.label12.TabIndex = 3
        Me.label12.Text = "+0"
        '
        'SettingsComboBox0
        '
        Me.SettingsComboBox0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SettingsComboBox0.FormattingEnabled = True
        Me.SettingsComboBox0.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100", "101", "102", "103", "104", "105", "106", "107", "108", "109", "110", "111", "112", "113", "114", "115", "116", "117", "118", "119", "120", "121", "122", "123", "124", "125", "126", "127", "128", "129", "130", "131", "132", "133", "134", "135", "136", "137", "138", "139", "140", "141", "142", "143", "144", "145", "146", "147", "148", "149", "150", "151", "152", "153", "154", "155", "156", "157", "158", "159", "160", "161", "162", "163", "164", "165", "166", "167", "168", "169", "170", "171", "172", "173", "174", "175", "176", "177", "178", "179", "180", "181", "182", "183", "184", "185", "186", "187", "188", "189", "190", "191", "192", "193", "194", "195", "196", "197", "198", "199", "200", "201", "202", "203", "204", "205", "206", "207", "208", "209", "210", "211", "212", "213", "214", "215", "216", "217", "218", "219", "220", "221", "222", "223", "224", "225", "226", "227", "228", "229", "230", "231", "232", "233", "234", "235", "236", "237", "238", "239", "240", "241", "242", "243", "244", "245", "246", "247", "248", "249", "250", "251", "252", "253", "254", "255"})
        Me.SettingsComboBox0.Location = New System.Drawing.Point(56, 58)
        Me.SettingsComboBox0.Name = "SettingsComboBox0"
        Me.SettingsComboBox0.Size = New System.Drawing.Size(100, 21)
        Me.SettingsComboBox0.TabIndex = 4
        '
        'label13
        '
        Me.label13.AutoSize = True
        Me.label13.Location = New System.Drawing.Point(6, 85)
        Me.label13.Name = "label13"
        Me.label13.Size = New System.Drawing.Size(45, 13)
        Me.label13.TabIndex = 5
        Me.label13.Text = "+4"
        '
        'SettingsComboBox4
        '
        Me.SettingsComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SettingsComboBox4.FormattingEnabled = True
        Me.SettingsComboBox4.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100", "101", "102", "103", "104", "105", "106", "107", "108", "109", "110", "111", "112", "113", "114", "115", "116", "117", "118", "119", "120", "121", "122", "123", "124", "125", "126", "127", "128", "129", "130", "131", "132", "133", "134", "135", "136", "137", "138", "139", "140", "141", "142", "143", "144", "145", "146", "147", "148", "149", "150", "151", "152", "153", "154", "155", "156", "157", "158", "159", "160", "161", "162", "163", "164", "165", "166", "167", "168", "169", "170", "171", "172", "173", "174", "175", "176", "177", "178", "179", "180", "181", "182", "183", "184", "185", "186", "187", "188", "189", "190", "191", "192", "193", "194", "195", "196", "197", "198", "199", "200", "201", "202", "203", "204", "205", "206", "207", "208", "209", "210", "211", "212", "213", "214", "215", "216", "217", "218", "219", "220", "221", "222", "223", "224", "225", "226", "227", "228", "229", "230", "231", "232", "233", "234", "235", "236", "237", "238", "239", "240", "241", "242", "243", "244", "245", "246", "247", "248", "249", "250", "251", "252", "253", "254", "255"})
        Me.SettingsComboBox4.Location = New System.Drawing.Point(56, 82)
        Me.SettingsComboBox4.Name = "SettingsComboBox4"
        Me.SettingsComboBox4.Size = New System.Drawing.Size(100, 21)
        Me.SettingsComboBox4.TabIndex = 6
        '
        'label14
        '
        Me.label14.AutoSize = True
        Me.label14.Location = New System.Drawing.Point(6, 109)
        Me.label14.Name = "label14"
        Me.label14.Size = New System.Drawing.Size(45, 13)
        Me.label14.TabIndex = 7
        Me.label14.Text = "+8"
        '
        'SettingsComboBox8
        '
        Me.SettingsComboBox8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SettingsComboBox8.FormattingEnabled = True
        Me.SettingsComboBox8.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100", "101", "102", "103", "104", "105", "106", "107", "108", "109", "110", "111", "112", "113", "114", "115", "116", "117", "118", "119", "120", "121", "122", "123", "124", "125", "126", "127", "128", "129", "130", "131", "132", "133", "134", "135", "136", "137", "138", "139", "140", "141", "142", "143", "144", "145", "146", "147", "148", "149", "150", "151", "152", "153", "154", "155", "156", "157", "158", "159", "160", "161", "162", "163", "164", "165", "166", "167", "168", "169", "170", "171", "172", "173", "174", "175", "176", "177", "178", "179", "180", "181", "182", "183", "184", "185", "186", "187", "188", "189", "190", "191", "192", "193", "194", "195", "196", "197", "198", "199", "200", "201", "202", "203", "204", "205", "206", "207", "208", "209", "210", "211", "212", "213", "214", "215", "216", "217", "218", "219", "220", "221", "222", "223", "224", "225", "226", "227", "228", "229", "230", "231", "232", "233", "234", "235", "236", "237", "238", "239", "240", "241", "242", "243", "244", "245", "246", "247", "248", "249", "250", "251", "252", "253", "254", "255"})
        Me.SettingsComboBox8.Location = New System.Drawing.Point(56, 106)
        Me.SettingsComboBox8.Name = "SettingsComboBox8"
        Me.SettingsComboBox8.Size = New System.Drawing.Size(100, 21)
        Me.SettingsComboBox8.TabIndex = 8
        '
        'label15
        '
        Me.label15.AutoSize = True
        Me.label15.Location = New System.Drawing.Point(6, 133)
        Me.label15.Name = "label15"
        Me.label15.Size = New System.Drawing.Size(45, 13)
        Me.label15.TabIndex = 9
        Me.label15.Text = "+16"
        '
        'SettingsComboBox16
        '
        Me.SettingsComboBox16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SettingsComboBox16.FormattingEnabled = True
        Me.SettingsComboBox16.Items.AddRange(New Object() {"12", "13"})
        Me.SettingsComboBox16.Location = New System.Drawing.Point(56, 130)
        Me.SettingsComboBox16.Name = "SettingsComboBox16"
        Me.SettingsComboBox16.Size = New System.Drawing.Size(100, 21)
        Me.SettingsComboBox16.TabIndex = 10
        '
        'label16
        '
        Me.label16.AutoSize = True
        Me.label16.Location = New System.Drawing.Point(6, 157)
        Me.label16.Name = "label16"
        Me.label16.Size = New System.Drawing.Size(45, 13)
        Me.label16.TabIndex = 11
        Me.label16.Text = "+24"
        '
        'SettingsTextBox24
        '
        Me.SettingsTextBox24.Location = New System.Drawing.Point(56, 154)
        Me.SettingsTextBox24.Name = "SettingsTextBox24"
        Me.SettingsTextBox24.Size = New System.Drawing.Size(100, 20)
        Me.SettingsTextBox24.TabIndex = 12
        '
        'label17
        '
        Me.label17.AutoSize = True
        Me.label17.Location = New System.Drawing.Point(6, 181)
        Me.label17.Name = "label17"
        Me.label17.Size = New System.Drawing.Size(45, 13)
        Me.label17.TabIndex = 13
        Me.label17.Text = "+28"
        '
        'SettingsComboBox28
        '
        Me.SettingsComboBox28.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SettingsComboBox28.FormattingEnabled = True
        Me.SettingsComboBox28.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100", "101", "102", "103", "104", "105", "106", "107", "108", "109", "110", "111", "112", "113", "114", "115", "116", "117", "118", "119", "120", "121", "122", "123", "124", "125", "126", "127", "128", "129", "130", "131", "132", "133", "134", "135", "136", "137", "138", "139", "140", "141", "142", "143", "144", "145", "146", "147", "148", "149", "150", "151", "152", "153", "154", "155", "156", "157", "158", "159", "160", "161", "162", "163", "164", "165", "166", "167", "168", "169", "170", "171", "172", "173", "174", "175", "176", "177", "178", "179", "180", "181", "182", "183", "184", "185", "186", "187", "188", "189", "190", "191", "192", "193", "194", "195", "196", "197", "198", "199", "200", "201", "202", "203", "204", "205", "206", "207", "208", "209", "210", "211", "212", "213", "214", "215", "216", "217", "218", "219", "220", "221", "222", "223", "224", "225", "226", "227", "228", "229", "230", "231", "232", "233", "234", "235", "236", "237", "238", "239", "240", "241", "242", "243", "244", "245", "246", "247", "248", "249", "250", "251", "252", "253", "254", "255"})
        Me.SettingsComboBox28.Location = New System.Drawing.Point(56, 178)
        Me.SettingsComboBox28.Name = "SettingsComboBox28"
        Me.SettingsComboBox28.Size = New System.Drawing.Size(100, 21)
        Me.SettingsComboBox28.TabIndex = 14
        '
        'label18
        '
        Me.label18.AutoSize = True
        Me.label18.Location = New System.Drawing.Point(6, 205)
        Me.label18.Name = "label18"
        Me.label18.Size = New System.Drawing.Size(45, 13)
        Me.label18.TabIndex = 15
        Me.label18.Text = "+29"
        '
        'SettingsComboBox29
        '
        Me.SettingsComboBox29.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SettingsComboBox29.FormattingEnabled = True
        Me.SettingsComboBox29.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100", "101", "102", "103", "104", "105", "106", "107", "108", "109", "110", "111", "112", "113", "114", "115", "116", "117", "118", "119", "120", "121", "122", "123", "124", "125", "126", "127", "128", "129", "130", "131", "132", "133", "134", "135", "136", "137", "138", "139", "140", "141", "142", "143", "144", "145", "146", "147", "148", "149", "150", "151", "152", "153", "154", "155", "156", "157", "158", "159", "160", "161", "162", "163", "164", "165", "166", "167", "168", "169", "170", "171", "172", "173", "174", "175", "176", "177", "178", "179", "180", "181", "182", "183", "184", "185", "186", "187", "188", "189", "190", "191", "192", "193", "194", "195", "196", "197", "198", "199", "200", "201", "202", "203", "204", "205", "206", "207", "208", "209", "210", "211", "212", "213", "214", "215", "216", "217", "218", "219", "220", "221", "222", "223", "224", "225", "226", "227", "228", "229", "230", "231", "232", "233", "234", "235", "236", "237", "238", "239", "240", "241", "242", "243", "244", "245", "246", "247", "248", "249", "250", "251", "252", "253", "254", "255"})
        Me.SettingsComboBox29.Location = New System.Drawing.Point(56, 202)
        Me.SettingsComboBox29.Name = "SettingsComboBox29"
        Me.SettingsComboBox29.Size = New System.Drawing.Size(100, 21)
        Me.SettingsComboBox29.TabIndex = 16
        '
        'label19
        '
        Me.label19.AutoSize = True
        Me.label19.Location = New System.Drawing.Point(6, 229)
        Me.label19.Name = "label19"
        Me.label19.Size = New System.Drawing.Size(45, 13)
        Me.label19.TabIndex = 17
        Me.label19.Text = "+32"
        '
        'SettingsTextBox32
        '
        Me.SettingsTextBox32.Location = New System.Drawing.Point(56, 226)
        Me.SettingsTextBox32.Name = "SettingsTextBox32"
        Me.SettingsTextBox32.Size = New System.Drawing.Size(100, 20)
        Me.SettingsTextBox32.TabIndex = 18
        '
        'label20
        '
        Me.label20.AutoSize = True
        Me.label20.Location = New System.Drawing.Point(6, 253)
        Me.label20.Name = "label20"
        Me.label20.Size = New System.Drawing.Size(45, 13)
        Me.label20.TabIndex = 19
        Me.label20.Text = "+36"
        '
        'SettingsTextBox36
        '
        Me.SettingsTextBox36.Location = New System.Drawing.Point(56, 250)
        Me.SettingsTextBox36.Name = "SettingsTextBox36"
        Me.SettingsTextBox36.Size = New System.Drawing.Size(100, 20)
        Me.SettingsTextBox36.TabIndex = 20
        '
        'label21
        '
        Me.label21.AutoSize = True
        Me.label21.Location = New System.Drawing.Point(6, 277)
        Me.label21.Name = "label21"
        Me.label21.Size = New System.Drawing.Size(45, 13)
        Me.label21.TabIndex = 21
        Me.label21.Text = "+40"
        '
        'SettingsTextBox40
        '
        Me.SettingsTextBox40.Location = New System.Drawing.Point(56, 274)
        Me.SettingsTextBox40.Name = "SettingsTextBox40"
        Me.SettingsTextBox40.Size = New System.Drawing.Size(100, 20)
        Me.SettingsTextBox40.TabIndex = 22
        '
        'label22
        '
        Me.label22.AutoSize = True
        Me.label22.Location = New System.Drawing.Point(6, 301)
        Me.label22.Name = "label22"
        Me.label22.Size = New System.Drawing.Size(45, 13)
        Me.label22.TabIndex = 23
        Me.label22.Text = "+44"
        '
        'SettingsTextBox44
        '
        Me.SettingsTextBox44.Location = New System.Drawing.Point(56, 298)
        Me.SettingsTextBox44.Name = "SettingsTextBox44"
        Me.SettingsTextBox44.Size = New System.Drawing.Size(100, 20)
        Me.SettingsTextBox44.TabIndex = 24
        '
        'label23
        '
        Me.label23.AutoSize = True
        Me.label23.Location = New System.Drawing.Point(6, 325)
        Me.label23.Name = "label23"
        Me.label23.Size = New System.Drawing.Size(45, 13)
        Me.label23.TabIndex = 25
        Me.label23.Text = "+52"
        '
        'SettingsTextBox52
        '
        Me.SettingsTextBox52.Location = New System.Drawing.Point(56, 322)
        Me.SettingsTextBox52.Name = "SettingsTextBox52"
        Me.SettingsTextBox52.Size = New System.Drawing.Size(100, 20)
        Me.SettingsTextBox52.TabIndex = 26
        '
        'label24
        '
        Me.label24.AutoSize = True
        Me.label24.Location = New System.Drawing.Point(6, 349)
        Me.label24.Name = "label24"
        Me.label24.Size = New System.Drawing.Size(45, 13)
        Me.label24.TabIndex = 27
        Me.label24.Text = "+56"
        '
        'SettingsTextBox56
        '
        Me.SettingsTextBox56.Location = New System.Drawing.Point(56, 346)
        Me.SettingsTextBox56.Name = "SettingsTextBox56"
        Me.SettingsTextBox56.Size = New System.Drawing.Size(100, 20)
        Me.SettingsTextBox56.TabIndex = 28
        '
        'label25
        '
        Me.label25.AutoSize = True
        Me.label25.Location = New System.Drawing.Point(6, 373)
        Me.label25.Name = "label25"
        Me.label25.Size = New System.Drawing.Size(45, 13)
        Me.label25.TabIndex = 29
        Me.label25.Text = "+700"
        '
        'SettingsTextBox700
        '
        Me.SettingsTextBox700.Location = New System.Drawing.Point(56, 370)
        Me.SettingsTextBox700.Name = "SettingsTextBox700"
        Me.SettingsTextBox700.Size = New System.Drawing.Size(100, 20)
        Me.SettingsTextBox700.TabIndex = 30
        '
        'label26
        '
        Me.label26.AutoSize = True
        Me.label26.Location = New System.Drawing.Point(6, 397)
        Me.label26.Name = "label26"
        Me.label26.Size = New System.Drawing.Size(45, 13)
        Me.label26.TabIndex = 31
        Me.label26.Text = "+712"
        '
        'SettingsTextBox712
        '
        Me.SettingsTextBox712.Location = New System.Drawing.Point(56, 394)
        Me.SettingsTextBox712.Name = "SettingsTextBox712"
        Me.SettingsTextBox712.Size = New System.Drawing.Size(100, 20)
        Me.SettingsTextBox712.TabIndex = 32
        '
        'label27
        '
        Me.label27.AutoSize = True
        Me.label27.Location = New System.Drawing.Point(6, 421)
        Me.label27.Name = "label27"
        Me.label27.Size = New System.Drawing.Size(45, 13)
        Me.label27.TabIndex = 33
        Me.label27.Text = "+716"
        '
        'SettingsTextBox716
        '
        Me.SettingsTextBox716.Location = New System.Drawing.Point(56, 418)
        Me.SettingsTextBox716.Name = "SettingsTextBox716"
        Me.SettingsTextBox716.Size = New System.Drawing.Size(100, 20)
        Me.SettingsTextBox716.TabIndex = 34
        '
        'label28
        '
        Me.label28.AutoSize = True
        Me.label28.Location = New System.Drawing.Point(6, 445)
        Me.label28.Name = "label28"
        Me.label28.Size = New System.Drawing.Size(45, 13)
        Me.label28.TabIndex = 35
        Me.label28.Text = "+752"
        '
        'SettingsTextBox752
        '
        Me.SettingsTextBox752.Location = New System.Drawing.Point(56, 442)
        Me.SettingsTextBox752.Name = "SettingsTextBox752"
        Me.SettingsTextBox752.Size = New System.Drawing.Size(100, 20)
        Me.SettingsTextBox752.TabIndex = 36
        '
        'label29
        '
        Me.label29.AutoSize = True
        Me.label29.Location = New System.Drawing.Point(6, 469)
        Me.label29.Name = "label29"
        Me.label29.Size = New System.Drawing.Size(45, 13)
        Me.label29.TabIndex = 37
        Me.label29.Text = "+3168"
        '
        'SettingsTextBox3168
        '
        Me.SettingsTextBox3168.Location = New System.Drawing.Point(56, 466)
        Me.SettingsTextBox3168.Name = "SettingsTextBox3168"
        Me.SettingsTextBox3168.Size = New System.Drawing.Size(100, 20)
        Me.SettingsTextBox3168.TabIndex = 38
        '
        'label30
        '
        Me.label30.AutoSize = True
        Me.label30.Location = New System.Drawing.Point(176, 8)
        Me.label30.Name = "label30"
        Me.label30.Size = New System.Drawing.Size(46, 13)
        Me.label30.TabIndex = 39
        Me.label30.Text = "Options"
        '
        'button3
        '
        Me.button3.Location = New System.Drawing.Point(176, 26)
        Me.button3.Name = "button3"
        Me.button3.Size = New System.Drawing.Size(75, 23)
        Me.button3.TabIndex = 40
        Me.button3.Text = "Export"
        Me.button3.UseVisualStyleBackColor = True
        '
        'button4
        '
        Me.button4.Location = New System.Drawing.Point(256, 26)
        Me.button4.Name = "button4"
        Me.button4.Size = New System.Drawing.Size(75, 23)
        Me.button4.TabIndex = 41
        Me.button4.Text = "Import"
        Me.button4.UseVisualStyleBackColor = True
        '
        'label31
        '
        Me.label31.AutoSize = True
        Me.label31.Location = New System.Drawing.Point(176, 61)
        Me.label31.Name = "label31"
        Me.label31.Size = New System.Drawing.Size(45, 13)
        Me.label31.TabIndex = 42
        Me.label31.Text = "+0"
        '
        'OptionsComboBox0
        '
        Me.OptionsComboBox0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OptionsComboBox0.FormattingEnabled = True
        Me.OptionsComboBox0.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100", "101", "102", "103", "104", "105", "106", "107", "108", "109", "110", "111", "112", "113", "114", "115", "116", "117", "118", "119", "120", "121", "122", "123", "124", "125", "126", "127", "128", "129", "130", "131", "132", "133", "134", "135", "136", "137", "138", "139", "140", "141", "142", "143", "144", "145", "146", "147", "148", "149", "150", "151", "152", "153", "154", "155", "156", "157", "158", "159", "160", "161", "162", "163", "164", "165", "166", "167", "168", "169", "170", "171", "172", "173", "174", "175", "176", "177", "178", "179", "180", "181", "182", "183", "184", "185", "186", "187", "188", "189", "190", "191", "192", "193", "194", "195", "196", "197", "198", "199", "200", "201", "202", "203", "204", "205", "206", "207", "208", "209", "210", "211", "212", "213", "214", "215", "216", "217", "218", "219", "220", "221", "222", "223", "224", "225", "226", "227", "228", "229", "230", "231", "232", "233", "234", "235", "236", "237", "238", "239", "240", "241", "242", "243", "244", "245", "246", "247", "248", "249", "250", "251", "252", "253", "254", "255"})
        Me.OptionsComboBox0.Location = New System.Drawing.Point(226, 58)
        Me.OptionsComboBox0.Name = "OptionsComboBox0"
        Me.OptionsComboBox0.Size = New System.Drawing.Size(100, 21)
        Me.OptionsComboBox0.TabIndex = 43
        '
        'label32
        '
        Me.label32.AutoSize = True
        Me.label32.Location = New System.Drawing.Point(176, 85)
        Me.label32.Name = "label32"
        Me.label32.Size = New System.Drawing.Size(45, 13)
        Me.label32.TabIndex = 44
        Me.label32.Text = "+4"
        '
        'OptionsComboBox4
        '
        Me.OptionsComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OptionsComboBox4.FormattingEnabled = True
        Me.OptionsComboBox4.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100", "101", "102", "103", "104", "105", "106", "107", "108", "109", "110", "111", "112", "113", "114", "115", "116", "117", "118", "119", "120", "121", "122", "123", "124", "125", "126", "127", "128", "129", "130", "131", "132", "133", "134", "135", "136", "137", "138", "139", "140", "141", "142", "143", "144", "145", "146", "147", "148", "149", "150", "151", "152", "153", "154", "155", "156", "157", "158", "159", "160", "161", "162", "163", "164", "165", "166", "167", "168", "169", "170", "171", "172", "173", "174", "175", "176", "177", "178", "179", "180", "181", "182", "183", "184", "185", "186", "187", "188", "189", "190", "191", "192", "193", "194", "195", "196", "197", "198", "199", "200", "201", "202", "203", "204", "205", "206", "207", "208", "209", "210", "211", "212", "213", "214", "215", "216", "217", "218", "219", "220", "221", "222", "223", "224", "225", "226", "227", "228", "229", "230", "231", "232", "233", "234", "235", "236", "237", "238", "239", "240", "241", "242", "243", "244", "245", "246", "247", "248", "249", "250", "251", "252", "253", "254", "255"})
        Me.OptionsComboBox4.Location = New System.Drawing.Point(226, 82)
        Me.OptionsComboBox4.Name = "OptionsComboBox4"
        Me.OptionsComboBox4.Size = New System.Drawing.Size(100, 21)
        Me.OptionsComboBox4.TabIndex = 45
        '
        'label33
        '
        Me.label33.AutoSize = True
        Me.label33.Location = New System.Drawing.Point(176, 109)
        Me.label33.Name = "label33"
        Me.label33.Size = New System.Drawing.Size(45, 13)
        Me.label33.TabIndex = 46
        Me.label33.Text = "+8"
        '
        'OptionsComboBox8
        '
        Me.OptionsComboBox8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OptionsComboBox8.FormattingEnabled = True
        Me.OptionsComboBox8.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100", "101", "102", "103", "104", "105", "106", "107", "108", "109", "110", "111", "112", "113", "114", "115", "116", "117", "118", "119", "120", "121", "122", "123", "124", "125", "126", "127", "128", "129", "130", "131", "132", "133", "134", "135", "136", "137", "138", "139", "140", "141", "142", "143", "144", "145", "146", "147", "148", "149", "150", "151", "152", "153", "154", "155", "156", "157", "158", "159", "160", "161", "162", "163", "164", "165", "166", "167", "168", "169", "170", "171", "172", "173", "174", "175", "176", "177", "178", "179", "180", "181", "182", "183", "184", "185", "186", "187", "188", "189", "190", "191", "192", "193", "194", "195", "196", "197", "198", "199", "200", "201", "202", "203", "204", "205", "206", "207", "208", "209", "210", "211", "212", "213", "214", "215", "216", "217", "218", "219", "220", "221", "222", "223", "224", "225", "226", "227", "228", "229", "230", "231", "232", "233", "234", "235", "236", "237", "238", "239", "240", "241", "242", "243", "244", "245", "246", "247", "248", "249", "250", "251", "252", "253", "254", "255"})
        Me.OptionsComboBox8.Location = New System.Drawing.Point(226, 106)
        Me.OptionsComboBox8.Name = "OptionsComboBox8"
        Me.OptionsComboBox8.Size = New System.Drawing.Size(100, 21)
        Me.OptionsComboBox8.TabIndex = 47
        '
        'label34
        '
        Me.label34.AutoSize = True
        Me.label34.Location = New System.Drawing.Point(176, 133)
        Me.label34.Name = "label34"
        Me.label34.Size = New System.Drawing.Size(45, 13)
        Me.label34.TabIndex = 48
        Me.label34.Text = "+16"
        '
        'OptionsComboBox16
        '
        Me.OptionsComboBox16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OptionsComboBox16.FormattingEnabled = True
        Me.OptionsComboBox16.Items.AddRange(New Object() {"12", "13"})
        Me.OptionsComboBox16.Location = New System.Drawing.Point(226, 130)
        Me.OptionsComboBox16.Name = "OptionsComboBox16"
        Me.OptionsComboBox16.Size = New System.Drawing.Size(100, 21)
        Me.OptionsComboBox16.TabIndex = 49
        '
        'label35
        '
        Me.label35.AutoSize = True
        Me.label35.Location = New System.Drawing.Point(176, 157)
        Me.label35.Name = "label35"
        Me.label35.Size = New System.Drawing.Size(45, 13)
        Me.label35.TabIndex = 50
        Me.label35.Text = "+24"
        '
        'OptionsTextBox24
        '
        Me.OptionsTextBox24.Location = New System.Drawing.Point(226, 154)
        Me.OptionsTextBox24.Name = "OptionsTextBox24"
        Me.OptionsTextBox24.Size = New System.Drawing.Size(100, 20)
        Me.OptionsTextBox24.TabIndex = 51
        '
        'label36
        '
        Me.label36.AutoSize = True
        Me.label36.Location = New System.Drawing.Point(176, 181)
        Me.label36.Name = "label36"
        Me.label36.Size = New System.Drawing.Size(45, 13)
        Me.label36.TabIndex = 52
        Me.label36.Text = "+28"
        '
        'OptionsComboBox28
        '
        Me.OptionsComboBox28.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OptionsComboBox28.FormattingEnabled = True
        Me.OptionsComboBox28.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100", "101", "102", "103", "104", "105", "106", "107", "108", "109", "110", "111", "112", "113", "114", "115", "116", "117", "118", "119", "120", "121", "122", "123", "124", "125", "126", "127", "128", "129", "130", "131", "132", "133", "134", "135", "136", "137", "138", "139", "140", "141", "142", "143", "144", "145", "146", "147", "148", "149", "150", "151", "152", "153", "154", "155", "156", "157", "158", "159", "160", "161", "162", "163", "164", "165", "166", "167", "168", "169", "170", "171", "172", "173", "174", "175", "176", "177", "178", "179", "180", "181", "182", "183", "184", "185", "186", "187", "188", "189", "190", "191", "192", "193", "194", "195", "196", "197", "198", "199", "200", "201", "202", "203", "204", "205", "206", "207", "208", "209", "210", "211", "212", "213", "214", "215", "216", "217", "218", "219", "220", "221", "222", "223", "224", "225", "226", "227", "228", "229", "230", "231", "232", "233", "234", "235", "236", "237", "238", "239", "240", "241", "242", "243", "244", "245", "246", "247", "248", "249", "250", "251", "252", "253", "254", "255"})
        Me.OptionsComboBox28.Location = New System.Drawing.Point(226, 178)
        Me.OptionsComboBox28.Name = "OptionsComboBox28"
        Me.OptionsComboBox28.Size = New System.Drawing.Size(100, 21)
        Me.OptionsComboBox28.TabIndex = 53
        '
        'label37
        '
        Me.label37.AutoSize = True
        Me.label37.Location = New System.Drawing.Point(176, 205)
        Me.label37.Name = "label37"
        Me.label37.Size = New System.Drawing.Size(45, 13)
        Me.label37.TabIndex = 54
        Me.label37.Text = "+29"
        '
        'OptionsComboBox29
        '
        Me.OptionsComboBox29.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OptionsComboBox29.FormattingEnabled = True
        Me.OptionsComboBox29.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100", "101", "102", "103", "104", "105", "106", "107", "108", "109", "110", "111", "112", "113", "114", "115", "116", "117", "118", "119", "120", "121", "122", "123", "124", "125", "126", "127", "128", "129", "130", "131", "132", "133", "134", "135", "136", "137", "138", "139", "140", "141", "142", "143", "144", "145", "146", "147", "148", "149", "150", "151", "152", "153", "154", "155", "156", "157", "158", "159", "160", "161", "162", "163", "164", "165", "166", "167", "168", "169", "170", "171", "172", "173", "174", "175", "176", "177", "178", "179", "180", "181", "182", "183", "184", "185", "186", "187", "188", "189", "190", "191", "192", "193", "194", "195", "196", "197", "198", "199", "200", "201", "202", "203", "204", "205", "206", "207", "208", "209", "210", "211", "212", "213", "214", "215", "216", "217", "218", "219", "220", "221", "222", "223", "224", "225", "226", "227", "228", "229", "230", "231", "232", "233", "234", "235", "236", "237", "238", "239", "240", "241", "242", "243", "244", "245", "246", "247", "248", "249", "250", "251", "252", "253", "254", "255"})
        Me.OptionsComboBox29.Location = New System.Drawing.Point(226, 202)
        Me.OptionsComboBox29.Name = "OptionsComboBox29"
        Me.OptionsComboBox29.Size = New System.Drawing.Size(100, 21)
        Me.OptionsComboBox29.TabIndex = 55
        '
        'label38
        '
        Me.label38.AutoSize = True
        Me.label38.Location = New System.Drawing.Point(176, 229)
        Me.label38.Name = "label38"
        Me.label38.Size = New System.Drawing.Size(45, 13)
        Me.label38.TabIndex = 56
        Me.label38.Text = "+32"
        '
        'OptionsTextBox32
        '
        Me.OptionsTextBox32.Location = New System.Drawing.Point(226, 226)
        Me.OptionsTextBox32.Name = "OptionsTextBox32"
        Me.OptionsTextBox32.Size = New System.Drawing.Size(100, 20)
        Me.OptionsTextBox32.TabIndex = 57
        '
        'label39
        '
        Me.label39.AutoSize = True
        Me.label39.Location = New System.Drawing.Point(176, 253)
        Me.label39.Name = "label39"
        Me.label39.Size = New System.Drawing.Size(45, 13)
        Me.label39.TabIndex = 58
        Me.label39.Text = "+36"
        '
        'OptionsTextBox36
        '
        Me.OptionsTextBox36.Location = New System.Drawing.Point(226, 250)
        Me.OptionsTextBox36.Name = "OptionsTextBox36"
        Me.OptionsTextBox36.Size = New System.Drawing.Size(100, 20)
        Me.OptionsTextBox36.TabIndex = 59
        '
        'label40
        '
        Me.label40.AutoSize = True
        Me.label40.Location = New System.Drawing.Point(176, 277)
        Me.label40.Name = "label40"
        Me.label40.Size = New System.Drawing.Size(45, 13)
        Me.label40.TabIndex = 60
        Me.label40.Text = "+40"
        '
        'OptionsTextBox40
        '
        Me.OptionsTextBox40.Location = New System.Drawing.Point(226, 274)
        Me.OptionsTextBox40.Name = "OptionsTextBox40"
        Me.OptionsTextBox40.Size = New System.Drawing.Size(100, 20)
        Me.OptionsTextBox40.TabIndex = 61
        '
        'label41
        '
        Me.label41.AutoSize = True
        Me.label41.Location = New System.Drawing.Point(176, 301)
        Me.label41.Name = "label41"
        Me.label41.Size = New System.Drawing.Size(45, 13)
        Me.label41.TabIndex = 62
        Me.label41.Text = "+44"
        '
        'OptionsTextBox44
        '
        Me.OptionsTextBox44.Location = New System.Drawing.Point(226, 298)
        Me.OptionsTextBox44.Name = "OptionsTextBox44"
        Me.OptionsTextBox44.Size = New System.Drawing.Size(100, 20)
        Me.OptionsTextBox44.TabIndex = 63
        '
        'label42
        '
        Me.label42.AutoSize = True
        Me.label42.Location = New System.Drawing.Point(176, 325)
        Me.label42.Name = "label42"
        Me.label42.Size = New System.Drawing.Size(45, 13)
        Me.label42.TabIndex = 64
        Me.label42.Text = "+52"
        '
        'OptionsTextBox52
        '
        Me.OptionsTextBox52.Location = New System.Drawing.Point(226, 322)
        Me.OptionsTextBox52.Name = "OptionsTextBox52"
        Me.OptionsTextBox52.Size = New System.Drawing.Size(100, 20)
        Me.OptionsTextBox52.TabIndex = 65
        '
        'label43
        '
        Me.label43.AutoSize = True
        Me.label43.Location = New System.Drawing.Point(176, 349)
        Me.label43.Name = "label43"
        Me.label43.Size = New System.Drawing.Size(45, 13)
        Me.label43.TabIndex = 66
        Me.label43.Text = "+56"
        '
        'OptionsTextBox56
        '
        Me.OptionsTextBox56.Location = New System.Drawing.Point(226, 346)
        Me.OptionsTextBox56.Name = "OptionsTextBox56"
        Me.OptionsTextBox56.Size = New System.Drawing.Size(100, 20)
        Me.OptionsTextBox56.TabIndex = 67
        '
        'label44
        '
        Me.label44.AutoSize = True
        Me.label44.Location = New System.Drawing.Point(176, 373)
        Me.label44.Name = "label44"
        Me.label44.Size = New System.Drawing.Size(45, 13)
        Me.label44.TabIndex = 68
        Me.label44.Text = "+700"
        '
        'OptionsTextBox700
        '
        Me.OptionsTextBox700.Location = New System.Drawing.Point(226, 370)
        Me.OptionsTextBox700.Name = "OptionsTextBox700"
        Me.OptionsTextBox700.Size = New System.Drawing.Size(100, 20)
        Me.OptionsTextBox700.TabIndex = 69
        '
        'label45
        '
        Me.label45.AutoSize = True
        Me.label45.Location = New System.Drawing.Point(176, 397)
        Me.label45.Name = "label45"
        Me.label45.Size = New System.Drawing.Size(45, 13)
        Me.label45.TabIndex = 70
        Me.label45.Text = "+712"
        '
        'OptionsTextBox712
        '
        Me.OptionsTextBox712.Location = New System.Drawing.Point(226, 394)
        Me.OptionsTextBox712.Name = "OptionsTextBox712"
        Me.OptionsTextBox712.Size = New System.Drawing.Size(100, 20)
        Me.OptionsTextBox712.TabIndex = 71
        '
        'label46
        '
        Me.label46.AutoSize = True
        Me.label46.Location = New System.Drawing.Point(176, 421)
        Me.label46.Name = "label46"
        Me.label46.Size = New System.Drawing.Size(45, 13)
        Me.label46.TabIndex = 72
        Me.label46.Text = "+716"
        '
        'OptionsTextBox716
        '
        Me.OptionsTextBox716.Location = New System.Drawing.Point(226, 418)
        Me.OptionsTextBox716.Name = "OptionsTextBox716"
        Me.OptionsTextBox716.Size = New System.Drawing.Size(100, 20)
        Me.OptionsTextBox716.TabIndex = 73
        '
        'label47
        '
        Me.label47.AutoSize = True
        Me.label47.Location = New System.Drawing.Point(176, 445)
        Me.label47.Name = "label47"
        Me.label47.Size = New System.Drawing.Size(45, 13)
        Me.label47.TabIndex = 74
        Me.label47.Text = "+752"
        '
        'OptionsTextBox752
        '
        Me.OptionsTextBox752.Location = New System.Drawing.Point(226, 442)
        Me.OptionsTextBox752.Name = "OptionsTextBox752"
        Me.OptionsTextBox752.Size = New System.Drawing.Size(100, 20)
        Me.OptionsTextBox752.TabIndex = 75
        '
        'label48
        '
        Me.label48.AutoSize = True
        Me.label48.Location = New System.Drawing.Point(176, 469)
        Me.label48.Name = "label48"
        Me.label48.Size = New System.Drawing.Size(45, 13)
        Me.label48.TabIndex = 76
        Me.label48.Text = "+7696"
        '
        'OptionsTextBox7696
        '
        Me.OptionsTextBox7696.Location = New System.Drawing.Point(226, 466)
        Me.OptionsTextBox7696.Name = "OptionsTextBox7696"
        Me.OptionsTextBox7696.Size = New System.Drawing.Size(100, 20)
        Me.OptionsTextBox7696.TabIndex = 77
        '
        'label49
        '
        Me.label49.AutoSize = True
        Me.label49.Location = New System.Drawing.Point(346, 8)
        Me.label49.Name = "label49"
        Me.label49.Size = New System.Drawing.Size(40, 13)
        Me.label49.TabIndex = 78
        Me.label49.Text = "Layout"
        '
        'button5
        '
        Me.button5.Location = New System.Drawing.Point(346, 26)
        Me.button5.Name = "button5"
        Me.button5.Size = New System.Drawing.Size(75, 23)
        Me.button5.TabIndex = 79
        Me.button5.Text = "Export"
        Me.button5.UseVisualStyleBackColor = True
        '
        'button6
        '
        Me.button6.Location = New System.Drawing.Point(426, 26)
        Me.button6.Name = "button6"
        Me.button6.Size = New System.Drawing.Size(75, 23)
        Me.button6.TabIndex = 80
        Me.button6.Text = "Import"
        Me.button6.UseVisualStyleBackColor = True
        '
        'label50
        '
        Me.label50.AutoSize = True
        Me.label50.Location = New System.Drawing.Point(346, 61)
        Me.label50.Name = "label50"
        Me.label50.Size = New System.Drawing.Size(45, 13)
        Me.label50.TabIndex = 81
        Me.label50.Text = "+0"
        '
        'LayoutComboBox0
        '
        Me.LayoutComboBox0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LayoutComboBox0.FormattingEnabled = True
        Me.LayoutComboBox0.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100", "101", "102", "103", "104", "105", "106", "107", "108", "109", "110", "111", "112", "113", "114", "115", "116", "117", "118", "119", "120", "121", "122", "123", "124", "125", "126", "127", "128", "129", "130", "131", "132", "133", "134", "135", "136", "137", "138", "139", "140", "141", "142", "143", "144", "145", "146", "147", "148", "149", "150", "151", "152", "153", "154", "155", "156", "157", "158", "159", "160", "161", "162", "163", "164", "165", "166", "167", "168", "169", "170", "171", "172", "173", "174", "175", "176", "177", "178", "179", "180", "181", "182", "183", "184", "185", "186", "187", "188", "189", "190", "191", "192", "193", "194", "195", "196", "197", "198", "199", "200", "201", "202", "203", "204", "205", "206", "207", "208", "209", "210", "211", "212", "213", "214", "215", "216", "217", "218", "219", "220", "221", "222", "223", "224", "225", "226", "227", "228", "229", "230", "231", "232", "233", "234", "235", "236", "237", "238", "239", "240", "241", "242", "243", "244", "245", "246", "247", "248", "249", "250", "251", "252", "253", "254", "255"})
        Me.LayoutComboBox0.Location = New System.Drawing.Point(396, 58)
        Me.LayoutComboBox0.Name = "LayoutComboBox0"
        Me.LayoutComboBox0.Size = New System.Drawing.Size(100, 21)
        Me.LayoutComboBox0.TabIndex = 82
        '
        'label51
        '
        Me.label51.AutoSize = True
        Me.label51.Location = New System.Drawing.Point(346, 85)
        Me.label51.Name = "label51"
        Me.label51.Size = New System.Drawing.Size(45, 13)
        Me.label51.TabIndex = 83
        Me.label51.Text = "+4"
        '
        'LayoutComboBox4
        '
        Me.LayoutComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LayoutComboBox4.FormattingEnabled = True
        Me.LayoutComboBox4.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100", "101", "102", "103", "104", "105", "106", "107", "108", "109", "110", "111", "112", "113", "114", "115", "116", "117", "118", "119", "120", "121", "122", "123", "124", "125", "126", "127", "128", "129", "130", "131", "132", "133", "134", "135", "136", "137", "138", "139", "140", "141", "142", "143", "144", "145", "146", "147", "148", "149", "150", "151", "152", "153", "154", "155", "156", "157", "158", "159", "160", "161", "162", "163", "164", "165", "166", "167", "168", "169", "170", "171", "172", "173", "174", "175", "176", "177", "178", "179", "180", "181", "182", "183", "184", "185", "186", "187", "188", "189", "190", "191", "192", "193", "194", "195", "196", "197", "198", "199", "200", "201", "202", "203", "204", "205", "206", "207", "208", "209", "210", "211", "212", "213", "214", "215", "216", "217", "218", "219", "220", "221", "222", "223", "224", "225", "226", "227", "228", "229", "230", "231", "232", "233", "234", "235", "236", "237", "238", "239", "240", "241", "242", "243", "244", "245", "246", "247", "248", "249", "250", "251", "252", "253", "254", "255"})
        Me.LayoutComboBox4.Location = New System.Drawing.Point(396, 82)
        Me.LayoutComboBox4.Name = "LayoutComboBox4"
        Me.LayoutComboBox4.Size = New System.Drawing.Size(100, 21)
        Me.LayoutComboBox4.TabIndex = 84
        '
        'label52
        '
        Me.label52.AutoSize = True
        Me.label52.Location = New System.Drawing.Point(346, 109)
        Me.label52.Name = "label52"
        Me.label52.Size = New System.Drawing.Size(45, 13)
        Me.label52.TabIndex = 85
        Me.label52.Text = "+8"
        '
        'LayoutComboBox8
        '
        Me.LayoutComboBox8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LayoutComboBox8.FormattingEnabled = True
        Me.LayoutComboBox8.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100", "101", "102", "103", "104", "105", "106", "107", "108", "109", "110", "111", "112", "113", "114", "115", "116", "117", "118", "119", "120", "121", "122", "123", "124", "125", "126", "127", "128", "129", "130", "131", "132", "133", "134", "135", "136", "137", "138", "139", "140", "141", "142", "143", "144", "145", "146", "147", "148", "149", "150", "151", "152", "153", "154", "155", "156", "157", "158", "159", "160", "161", "162", "163", "164", "165", "166", "167", "168", "169", "170", "171", "172", "173", "174", "175", "176", "177", "178", "179", "180", "181", "182", "183", "184", "185", "186", "187", "188", "189", "190", "191", "192", "193", "194", "195", "196", "197", "198", "199", "200", "201", "202", "203", "204", "205", "206", "207", "208", "209", "210", "211", "212", "213", "214", "215", "216", "217", "218", "219", "220", "221", "222", "223", "224", "225", "226", "227", "228", "229", "230", "231", "232", "233", "234", "235", "236", "237", "238", "239", "240", "241", "242", "243", "244", "245", "246", "247", "248", "249", "250", "251", "252", "253", "254", "255"})
        Me.LayoutComboBox8.Location = New System.Drawing.Point(396, 106)
        Me.LayoutComboBox8.Name = "LayoutComboBox8"
        Me.LayoutComboBox8.Size = New System.Drawing.Size(100, 21)
        Me.LayoutComboBox8.TabIndex = 86
        '
        'label53
        '
        Me.label53.AutoSize = True
        Me.label53.Location = New System.Drawing.Point(346, 133)
        Me.label53.Name = "label53"
        Me.label53.Size = New System.Drawing.Size(45, 13)
        Me.label53.TabIndex = 87
        Me.label53.Text = "+16"
        '
        'LayoutComboBox16
        '
        Me.LayoutComboBox16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LayoutComboBox16.FormattingEnabled = True
        Me.LayoutComboBox16.Items.AddRange(New Object() {"12", "13"})
        Me.LayoutComboBox16.Location = New System.Drawing.Point(396, 130)
        Me.LayoutComboBox16.Name = "LayoutComboBox16"
        Me.LayoutComboBox16.Size = New System.Drawing.Size(100, 21)
        Me.LayoutComboBox16.TabIndex = 88
        '
        'label54
        '
        Me.label54.AutoSize = True
        Me.label54.Location = New System.Drawing.Point(346, 157)
        Me.label54.Name = "label54"
        Me.label54.Size = New System.Drawing.Size(45, 13)
        Me.label54.TabIndex = 89
        Me.label54.Text = "+24"
        '
        'LayoutTextBox24
        '
        Me.LayoutTextBox24.Location = New System.Drawing.Point(396, 154)
        Me.LayoutTextBox24.Name = "LayoutTextBox24"
        Me.LayoutTextBox24.Size = New System.Drawing.Size(100, 20)
        Me.LayoutTextBox24.TabIndex = 90
        '
        'label55
        '
        Me.label55.AutoSize = True
        Me.label55.Location = New System.Drawing.Point(346, 181)
        Me.label55.Name = "label55"
        Me.label55.Size = New System.Drawing.Size(45, 13)
        Me.label55.TabIndex = 91
        Me.label55.Text = "+28"
        '
        'LayoutComboBox28
        '
        Me.LayoutComboBox28.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LayoutComboBox28.FormattingEnabled = True
        Me.LayoutComboBox28.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100", "101", "102", "103", "104", "105", "106", "107", "108", "109", "110", "111", "112", "113", "114", "115", "116", "117", "118", "119", "120", "121", "122", "123", "124", "125", "126", "127", "128", "129", "130", "131", "132", "133", "134", "135", "136", "137", "138", "139", "140", "141", "142", "143", "144", "145", "146", "147", "148", "149", "150", "151", "152", "153", "154", "155", "156", "157", "158", "159", "160", "161", "162", "163", "164", "165", "166", "167", "168", "169", "170", "171", "172", "173", "174", "175", "176", "177", "178", "179", "180", "181", "182", "183", "184", "185", "186", "187", "188", "189", "190", "191", "192", "193", "194", "195", "196", "197", "198", "199", "200", "201", "202", "203", "204", "205", "206", "207", "208", "209", "210", "211", "212", "213", "214", "215", "216", "217", "218", "219", "220", "221", "222", "223", "224", "225", "226", "227", "228", "229", "230", "231", "232", "233", "234", "235", "236", "237", "238", "239", "240", "241", "242", "243", "244", "245", "246", "247", "248", "249", "250", "251", "252", "253", "254", "255"})
        Me.LayoutComboBox28.Location = New System.Drawing.Point(396, 178)
        Me.LayoutComboBox28.Name = "LayoutComboBox28"
        Me.LayoutComboBox28.Size = New System.Drawing.Size(100, 21)
        Me.LayoutComboBox28.TabIndex = 92
        '
        'label56
        '
        Me.label56.AutoSize = True
        Me.label56.Location = New System.Drawing.Point(346, 205)
        Me.label56.Name = "label56"
        Me.label56.Size = New System.Drawing.Size(45, 13)
        Me.label56.TabIndex = 93
        Me.label56.Text = "+29"
        '
        'LayoutComboBox29
        '
        Me.LayoutComboBox29.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LayoutComboBox29.FormattingEnabled = True
        Me.LayoutComboBox29.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100", "101", "102", "103", "104", "105", "106", "107", "108", "109", "110", "111", "112", "113", "114", "115", "116", "117", "118", "119", "120", "121", "122", "123", "124", "125", "126", "127", "128", "129", "130", "131", "132", "133", "134", "135", "136", "137", "138", "139", "140", "141", "142", "143", "144", "145", "146", "147", "148", "149", "150", "151", "152", "153", "154", "155", "156", "157", "158", "159", "160", "161", "162", "163", "164", "165", "166", "167", "168", "169", "170", "171", "172", "173", "174", "175", "176", "177", "178", "179", "180", "181", "182", "183", "184", "185", "186", "187", "188", "189", "190", "191", "192", "193", "194", "195", "196", "197", "198", "199", "200", "201", "202", "203", "204", "205", "206", "207", "208", "209", "210", "211", "212", "213", "214", "215", "216", "217", "218", "219", "220", "221", "222", "223", "224", "225", "226", "227", "228", "229", "230", "231", "232", "233", "234", "235", "236", "237", "238", "239", "240", "241", "242", "243", "244", "245", "246", "247", "248", "249", "250", "251", "252", "253", "254", "255"})
        Me.LayoutComboBox29.Location = New System.Drawing.Point(396, 202)
        Me.LayoutComboBox29.Name = "LayoutComboBox29"
        Me.LayoutComboBox29.Size = New System.Drawing.Size(100, 21)
        Me.LayoutComboBox29.TabIndex = 94
        '
        'label57
        '
        Me.label57.AutoSize = True
        Me.label57.Location = New System.Drawing.Point(346, 229)
        Me.label57.Name = "label57"
        Me.label57.Size = New System.Drawing.Size(45, 13)
        Me.label57.TabIndex = 95
        Me.label57.Text = "+32"
        '
        'LayoutTextBox32
        '
        Me.LayoutTextBox32.Location = New System.Drawing.Point(396, 226)
        Me.LayoutTextBox32.Name = "LayoutTextBox32"
        Me.LayoutTextBox32.Size = New System.Drawing.Size(100, 20)
        Me.LayoutTextBox32.TabIndex = 96
        '
        'label58
        '
        Me.label58.AutoSize = True
        Me.label58.Location = New System.Drawing.Point(346, 253)
        Me.label58.Name = "label58"
        Me.label58.Size = New System.Drawing.Size(45, 13)
        Me.label58.TabIndex = 97
        Me.label58.Text = "+36"
        '
        'LayoutTextBox36
        '
        Me.LayoutTextBox36.Location = New System.Drawing.Point(396, 250)
        Me.LayoutTextBox36.Name = "LayoutTextBox36"
        Me.LayoutTextBox36.Size = New System.Drawing.Size(100, 20)
        Me.LayoutTextBox36.TabIndex = 98
        '
        'label59
        '
        Me.label59.AutoSize = True
        Me.label59.Location = New System.Drawing.Point(346, 277)
        Me.label59.Name = "label59"
        Me.label59.Size = New System.Drawing.Size(45, 13)
        Me.label59.TabIndex = 99
        Me.label59.Text = "+40"
        '
        'LayoutTextBox40
        '
        Me.LayoutTextBox40.Location = New System.Drawing.Point(396, 274)
        Me.LayoutTextBox40.Name = "LayoutTextBox40"
        Me.LayoutTextBox40.Size = New System.Drawing.Size(100, 20)
        Me.LayoutTextBox40.TabIndex = 100
        '
        'label60
        '
        Me.label60.AutoSize = True
        Me.label60.Location = New System.Drawing.Point(346, 301)
        Me.label60.Name = "label60"
        Me.label60.Size = New System.Drawing.Size(45, 13)
        Me.label60.TabIndex = 101
        Me.label60.Text = "+44"
        '
        'LayoutTextBox44
        '
        Me.LayoutTextBox44.Location = New System.Drawing.Point(396, 298)
        Me.LayoutTextBox44.Name = "LayoutTextBox44"
        Me.LayoutTextBox44.Size = New System.Drawing.Size(100, 20)
        Me.LayoutTextBox44.TabIndex = 102
        '
        'label61
        '
        Me.label61.AutoSize = True
        Me.label61.Location = New System.Drawing.Point(346, 325)
        Me.label61.Name = "label61"
        Me.label61.Size = New System.Drawing.Size(45, 13)
        Me.label61.TabIndex = 103
        Me.label61.Text = "+52"
        '
        'LayoutTextBox52
        '
        Me.LayoutTextBox52.Location = New System.Drawing.Point(396, 322)
        Me.LayoutTextBox52.Name = "LayoutTextBox52"
        Me.LayoutTextBox52.Size = New System.Drawing.Size(100, 20)
        Me.LayoutTextBox52.TabIndex = 104
        '
        'label62
        '
        Me.label62.AutoSize = True
        Me.label62.Location = New System.Drawing.Point(346, 349)
        Me.label62.Name = "label62"
        Me.label62.Size = New System.Drawing.Size(45, 13)
        Me.label62.TabIndex = 105
        Me.label62.Text = "+56"
        '
        'LayoutTextBox56
        '
        Me.LayoutTextBox56.Location = New System.Drawing.Point(396, 346)
        Me.LayoutTextBox56.Name = "LayoutTextBox56"
        Me.LayoutTextBox56.Size = New System.Drawing.Size(100, 20)
        Me.LayoutTextBox56.TabIndex = 106
        '
        'label63
        '
        Me.label63.AutoSize = True
        Me.label63.Location = New System.Drawing.Point(346, 373)
        Me.label63.Name = "label63"
        Me.label63.Size = New System.Drawing.Size(45, 13)
        Me.label63.TabIndex = 107
        Me.label63.Text = "+524"
        '
        'LayoutTextBox524
        '
        Me.LayoutTextBox524.Location = New System.Drawing.Point(396, 370)
        Me.LayoutTextBox524.Name = "LayoutTextBox524"
        Me.LayoutTextBox524.Size = New System.Drawing.Size(100, 20)
        Me.LayoutTextBox524.TabIndex = 108
        '
        'label64
        '
        Me.label64.AutoSize = True
        Me.label64.Location = New System.Drawing.Point(346, 397)
        Me.label64.Name = "label64"
        Me.label64.Size = New System.Drawing.Size(45, 13)
        Me.label64.TabIndex = 109
        Me.label64.Text = "+528"
        '
        'LayoutTextBox528
        '
        Me.LayoutTextBox528.Location = New System.Drawing.Point(396, 394)
        Me.LayoutTextBox528.Name = "LayoutTextBox528"
        Me.LayoutTextBox528.Size = New System.Drawing.Size(100, 20)
        Me.LayoutTextBox528.TabIndex = 110
        '
        'label65
        '
        Me.label65.AutoSize = True
        Me.label65.Location = New System.Drawing.Point(346, 421)
        Me.label65.Name = "label65"
        Me.label65.Size = New System.Drawing.Size(45, 13)
        Me.label65.TabIndex = 111
        Me.label65.Text = "+548"
        '
        'LayoutTextBox548
        '
        Me.LayoutTextBox548.Location = New System.Drawing.Point(396, 418)
        Me.LayoutTextBox548.Name = "LayoutTextBox548"
        Me.LayoutTextBox548.Size = New System.Drawing.Size(100, 20)
        Me.LayoutTextBox548.TabIndex = 112
        '
        'label66
        '
        Me.label66.AutoSize = True
        Me.label66.Location = New System.Drawing.Point(346, 445)
        Me.label66.Name = "label66"
        Me.label66.Size = New System.Drawing.Size(45, 13)
        Me.label66.TabIndex = 113
        Me.label66.Text = "+600"
        '
        'LayoutTextBox600
        '
        Me.LayoutTextBox600.Location = New System.Drawing.Point(396, 442)
        Me.LayoutTextBox600.Name = "LayoutTextBox600"
        Me.LayoutTextBox600.Size = New System.Drawing.Size(100, 20)
        Me.LayoutTextBox600.TabIndex = 114
        '
        'label67
        '
        Me.label67.AutoSize = True
        Me.label67.Location = New System.Drawing.Point(346, 469)
        Me.label67.Name = "label67"
        Me.label67.Size = New System.Drawing.Size(45, 13)
        Me.label67.TabIndex = 115
        Me.label67.Text = "+4016"
        '
        'LayoutTextBox4016
        '
        Me.LayoutTextBox4016.Location = New System.Drawing.Point(396, 466)
        Me.LayoutTextBox4016.Name = "LayoutTextBox4016"
        Me.LayoutTextBox4016.Size = New System.Drawing.Size(100, 20)
        Me.LayoutTextBox4016.TabIndex = 116
        '
        'label68
        '
        Me.label68.AutoSize = True
        Me.label68.Location = New System.Drawing.Point(516, 8)
        Me.label68.Name = "label68"
        Me.label68.Size = New System.Drawing.Size(46, 13)
        Me.label68.TabIndex = 117
        Me.label68.Text = "Table 1"
        '
        'button7
        '
        Me.button7.Location = New System.Drawing.Point(596, 26)
        Me.button7.Name = "button7"
        Me.button7.Size = New System.Drawing.Size(75, 23)
        Me.button7.TabIndex = 118
        Me.button7.Text = "Import"
        Me.button7.UseVisualStyleBackColor = True
        '
        'label69
        '
        Me.label69.AutoSize = True
        Me.label69.Location = New System.Drawing.Point(516, 61)
        Me.label69.Name = "label69"
        Me.label69.Size = New System.Drawing.Size(45, 13)
        Me.label69.TabIndex = 119
        Me.label69.Text = "+0"
        '
        'TableOneTextBox0
        '
        Me.TableOneTextBox0.Location = New System.Drawing.Point(566, 58)
        Me.TableOneTextBox0.Name = "TableOneTextBox0"
        Me.TableOneTextBox0.Size = New System.Drawing.Size(100, 20)
        Me.TableOneTextBox0.TabIndex = 120
        '
        'label70
        '
        Me.label70.AutoSize = True
        Me.label70.Location = New System.Drawing.Point(516, 85)
        Me.label70.Name = "label70"
        Me.label70.Size = New System.Drawing.Size(45, 13)
        Me.label70.TabIndex = 121
        Me.label70.Text = "+12"
        '
        'TableOneTextBox12
        '
        Me.TableOneTextBox12.Location = New System.Drawing.Point(566, 82)
        Me.TableOneTextBox12.Name = "TableOneTextBox12"
        Me.TableOneTextBox12.Size = New System.Drawing.Size(100, 20)
        Me.TableOneTextBox12.TabIndex = 122
        '
        'label71
        '
        Me.label71.AutoSize = True
        Me.label71.Location = New System.Drawing.Point(516, 109)
        Me.label71.Name = "label71"
        Me.label71.Size = New System.Drawing.Size(45, 13)
        Me.label71.TabIndex = 123
        Me.label71.Text = "+64"
        '
        'TableOneTextBox64
        '
        Me.TableOneTextBox64.Location = New System.Drawing.Point(566, 106)
        Me.TableOneTextBox64.Name = "TableOneTextBox64"
        Me.TableOneTextBox64.Size = New System.Drawing.Size(100, 20)
        Me.TableOneTextBox64.TabIndex = 124
        '
        'label72
        '
        Me.label72.AutoSize = True
        Me.label72.Location = New System.Drawing.Point(516, 133)
        Me.label72.Name = "label72"
        Me.label72.Size = New System.Drawing.Size(45, 13)
        Me.label72.TabIndex = 125
        Me.label72.Text = "+84"
        '
        'TableOneTextBox84
        '
        Me.TableOneTextBox84.Location = New System.Drawing.Point(566, 130)
        Me.TableOneTextBox84.Name = "TableOneTextBox84"
        Me.TableOneTextBox84.Size = New System.Drawing.Size(100, 20)
        Me.TableOneTextBox84.TabIndex = 126
        '
        'label73
        '
        Me.label73.AutoSize = True
        Me.label73.Location = New System.Drawing.Point(516, 157)
        Me.label73.Name = "label73"
        Me.label73.Size = New System.Drawing.Size(45, 13)
        Me.label73.TabIndex = 127
        Me.label73.Text = "+84"
        '
        'TableOneTextBox84Mirror
        '
        Me.TableOneTextBox84Mirror.Location = New System.Drawing.Point(566, 154)
        Me.TableOneTextBox84Mirror.Name = "TableOneTextBox84Mirror"
        Me.TableOneTextBox84Mirror.Size = New System.Drawing.Size(100, 20)
        Me.TableOneTextBox84Mirror.TabIndex = 128
        '
        'label74
        '
        Me.label74.AutoSize = True
        Me.label74.Location = New System.Drawing.Point(516, 181)
        Me.label74.Name = "label74"
        Me.label74.Size = New System.Drawing.Size(45, 13)
        Me.label74.TabIndex = 129
        Me.label74.Text = "+88"
        '
        'TableOneTextBox88
        '
        Me.TableOneTextBox88.Location = New System.Drawing.Point(566, 178)
        Me.TableOneTextBox88.Name = "TableOneTextBox88"
        Me.TableOneTextBox88.Size = New System.Drawing.Size(100, 20)
        Me.TableOneTextBox88.TabIndex = 130
        '
        'label75
        '
        Me.label75.AutoSize = True
        Me.label75.Location = New System.Drawing.Point(516, 205)
        Me.label75.Name = "label75"
        Me.label75.Size = New System.Drawing.Size(45, 13)
        Me.label75.TabIndex = 131
        Me.label75.Text = "+88"
        '
        'TableOneTextBox88Mirror
        '
        Me.TableOneTextBox88Mirror.Location = New System.Drawing.Point(566, 202)
        Me.TableOneTextBox88Mirror.Name = "TableOneTextBox88Mirror"
        Me.TableOneTextBox88Mirror.Size = New System.Drawing.Size(100, 20)
        Me.TableOneTextBox88Mirror.TabIndex = 132
        '
        'label76
        '
        Me.label76.AutoSize = True
        Me.label76.Location = New System.Drawing.Point(516, 229)
        Me.label76.Name = "label76"
        Me.label76.Size = New System.Drawing.Size(45, 13)
        Me.label76.TabIndex = 133
        Me.label76.Text = "+92"
        '
        'TableOneTextBox92
        '
        Me.TableOneTextBox92.Location = New System.Drawing.Point(566, 226)
        Me.TableOneTextBox92.Name = "TableOneTextBox92"
        Me.TableOneTextBox92.Size = New System.Drawing.Size(100, 20)
        Me.TableOneTextBox92.TabIndex = 134
        '
        'label77
        '
        Me.label77.AutoSize = True
        Me.label77.Location = New System.Drawing.Point(516, 253)
        Me.label77.Name = "label77"
        Me.label77.Size = New System.Drawing.Size(45, 13)
        Me.label77.TabIndex = 135
        Me.label77.Text = "+92"
        '
        'TableOneTextBox92Mirror
        '
        Me.TableOneTextBox92Mirror.Location = New System.Drawing.Point(566, 250)
        Me.TableOneTextBox92Mirror.Name = "TableOneTextBox92Mirror"
        Me.TableOneTextBox92Mirror.Size = New System.Drawing.Size(100, 20)
        Me.TableOneTextBox92Mirror.TabIndex = 136
        '
        'label78
        '
        Me.label78.AutoSize = True
        Me.label78.Location = New System.Drawing.Point(516, 277)
        Me.label78.Name = "label78"
        Me.label78.Size = New System.Drawing.Size(45, 13)
        Me.label78.TabIndex = 137
        Me.label78.Text = "+96"
        '
        'TableOneTextBox96
        '
        Me.TableOneTextBox96.Location = New System.Drawing.Point(566, 274)
        Me.TableOneTextBox96.Name = "TableOneTextBox96"
        Me.TableOneTextBox96.Size = New System.Drawing.Size(100, 20)
        Me.TableOneTextBox96.TabIndex = 138
        '
        'label79
        '
        Me.label79.AutoSize = True
        Me.label79.Location = New System.Drawing.Point(516, 301)
        Me.label79.Name = "label79"
        Me.label79.Size = New System.Drawing.Size(45, 13)
        Me.label79.TabIndex = 139
        Me.label79.Text = "+96"
        '
        'TableOneTextBox96Mirror
        '
        Me.TableOneTextBox96Mirror.Location = New System.Drawing.Point(566, 298)
        Me.TableOneTextBox96Mirror.Name = "TableOneTextBox96Mirror"
        Me.TableOneTextBox96Mirror.Size = New System.Drawing.Size(100, 20)
        Me.TableOneTextBox96Mirror.TabIndex = 140
        '
        'label80
        '
        Me.label80.AutoSize = True
        Me.label80.Location = New System.Drawing.Point(516, 325)
        Me.label80.Name = "label80"
        Me.label80.Size = New System.Drawing.Size(45, 13)
        Me.label80.TabIndex = 141
        Me.label80.Text = "+120"
        '
        'TableOneTextBox120
        '
        Me.TableOneTextBox120.Location = New System.Drawing.Point(566, 322)
        Me.TableOneTextBox120.Name = "TableOneTextBox120"
        Me.TableOneTextBox120.Size = New System.Drawing.Size(100, 20)
        Me.TableOneTextBox120.TabIndex = 142
        '
        'label81
        '
        Me.label81.AutoSize = True
        Me.label81.Location = New System.Drawing.Point(516, 349)
        Me.label81.Name = "label81"
        Me.label81.Size = New System.Drawing.Size(45, 13)
        Me.label81.TabIndex = 143
        Me.label81.Text = "+124"
        '
        'TableOneTextBox124
        '
        Me.TableOneTextBox124.Location = New System.Drawing.Point(566, 346)
        Me.TableOneTextBox124.Name = "TableOneTextBox124"
        Me.TableOneTextBox124.Size = New System.Drawing.Size(100, 20)
        Me.TableOneTextBox124.TabIndex = 144
        '
        'label82
        '
        Me.label82.AutoSize = True
        Me.label82.Location = New System.Drawing.Point(686, 8)
        Me.label82.Name = "label82"
        Me.label82.Size = New System.Drawing.Size(46, 13)
        Me.label82.TabIndex = 145
        Me.label82.Text = "Table 2"
        '
        'button8
        '
        Me.button8.Location = New System.Drawing.Point(766, 26)
        Me.button8.Name = "button8"
        Me.button8.Size = New System.Drawing.Size(75, 23)
        Me.button8.TabIndex = 146
        Me.button8.Text = "Import"
        Me.button8.UseVisualStyleBackColor = True
        '
        'label83
        '
        Me.label83.AutoSize = True
        Me.label83.Location = New System.Drawing.Point(686, 61)
        Me.label83.Name = "label83"
        Me.label83.Size = New System.Drawing.Size(45, 13)
        Me.label83.TabIndex = 147
        Me.label83.Text = "+0"
        '
        'TableTwoTextBox0
        '
        Me.TableTwoTextBox0.Location = New System.Drawing.Point(736, 58)
        Me.TableTwoTextBox0.Name = "TableTwoTextBox0"
        Me.TableTwoTextBox0.Size = New System.Drawing.Size(100, 20)
        Me.TableTwoTextBox0.TabIndex = 148
        '
        'label84
        '
        Me.label84.AutoSize = True
        Me.label84.Location = New System.Drawing.Point(686, 85)
        Me.label84.Name = "label84"
        Me.label84.Size = New System.Drawing.Size(45, 13)
        Me.label84.TabIndex = 149
        Me.label84.Text = "+12"
        '
        'TableTwoTextBox12
        '
        Me.TableTwoTextBox12.Location = New System.Drawing.Point(736, 82)
        Me.TableTwoTextBox12.Name = "TableTwoTextBox12"
        Me.TableTwoTextBox12.Size = New System.Drawing.Size(100, 20)
        Me.TableTwoTextBox12.TabIndex = 150
        '
        'label85
        '
        Me.label85.AutoSize = True
        Me.label85.Location = New System.Drawing.Point(686, 109)
        Me.label85.Name = "label85"
        Me.label85.Size = New System.Drawing.Size(45, 13)
        Me.label85.TabIndex = 151
        Me.label85.Text = "+24"
        '
        'TableTwoTextBox24
        '
        Me.TableTwoTextBox24.Location = New System.Drawing.Point(736, 106)
        Me.TableTwoTextBox24.Name = "TableTwoTextBox24"
        Me.TableTwoTextBox24.Size = New System.Drawing.Size(100, 20)
        Me.TableTwoTextBox24.TabIndex = 152
        '
        'label86
        '
        Me.label86.AutoSize = True
        Me.label86.Location = New System.Drawing.Point(686, 133)
        Me.label86.Name = "label86"
        Me.label86.Size = New System.Drawing.Size(45, 13)
        Me.label86.TabIndex = 153
        Me.label86.Text = "+36"
        '
        'TableTwoTextBox36
        '
        Me.TableTwoTextBox36.Location = New System.Drawing.Point(736, 130)
        Me.TableTwoTextBox36.Name = "TableTwoTextBox36"
        Me.TableTwoTextBox36.Size = New System.Drawing.Size(100, 20)
        Me.TableTwoTextBox36.TabIndex = 154
        '
        'label87
        '
        Me.label87.AutoSize = True
        Me.label87.Location = New System.Drawing.Point(686, 157)
        Me.label87.Name = "label87"
        Me.label87.Size = New System.Drawing.Size(45, 13)
        Me.label87.TabIndex = 155
        Me.label87.Text = "+44"
        '
        'TableTwoTextBox44
        '
        Me.TableTwoTextBox44.Location = New System.Drawing.Point(736, 154)
        Me.TableTwoTextBox44.Name = "TableTwoTextBox44"
        Me.TableTwoTextBox44.Size = New System.Drawing.Size(100, 20)
        Me.TableTwoTextBox44.TabIndex = 156
        '
        'label88
        '
        Me.label88.AutoSize = True
        Me.label88.Location = New System.Drawing.Point(686, 181)
        Me.label88.Name = "label88"
        Me.label88.Size = New System.Drawing.Size(45, 13)
        Me.label88.TabIndex = 157
        Me.label88.Text = "+48"
        '
        'TableTwoTextBox48
        '
        Me.TableTwoTextBox48.Location = New System.Drawing.Point(736, 178)
        Me.TableTwoTextBox48.Name = "TableTwoTextBox48"
        Me.TableTwoTextBox48.Size = New System.Drawing.Size(100, 20)
        Me.TableTwoTextBox48.TabIndex = 158
        '
        'label89
        '
        Me.label89.AutoSize = True
        Me.label89.Location = New System.Drawing.Point(686, 205)
        Me.label89.Name = "label89"
        Me.label89.Size = New System.Drawing.Size(45, 13)
        Me.label89.TabIndex = 159
        Me.label89.Text = "+52"
        '
        'TableTwoTextBox52
        '
        Me.TableTwoTextBox52.Location = New System.Drawing.Point(736, 202)
        Me.TableTwoTextBox52.Name = "TableTwoTextBox52"
        Me.TableTwoTextBox52.Size = New System.Drawing.Size(100, 20)
        Me.TableTwoTextBox52.TabIndex = 160
        '
        'label90
        '
        Me.label90.AutoSize = True
        Me.label90.Location = New System.Drawing.Point(686, 229)
        Me.label90.Name = "label90"
        Me.label90.Size = New System.Drawing.Size(45, 13)
        Me.label90.TabIndex = 161
        Me.label90.Text = "+56"
        '
        'TableTwoTextBox56
        '
        Me.TableTwoTextBox56.Location = New System.Drawing.Point(736, 226)
        Me.TableTwoTextBox56.Name = "TableTwoTextBox56"
        Me.TableTwoTextBox56.Size = New System.Drawing.Size(100, 20)
        Me.TableTwoTextBox56.TabIndex = 162
        '
        'label91
        '
        Me.label91.AutoSize = True
        Me.label91.Location = New System.Drawing.Point(686, 253)
        Me.label91.Name = "label91"
        Me.label91.Size = New System.Drawing.Size(45, 13)
        Me.label91.TabIndex = 163
        Me.label91.Text = "+80"
        '
        'TableTwoTextBox80
        '
        Me.TableTwoTextBox80.Location = New System.Drawing.Point(736, 250)
        Me.TableTwoTextBox80.Name = "TableTwoTextBox80"
        Me.TableTwoTextBox80.Size = New System.Drawing.Size(100, 20)
        Me.TableTwoTextBox80.TabIndex = 164
        '
        'label92
        '
        Me.label92.AutoSize = True
        Me.label92.Location = New System.Drawing.Point(686, 277)
        Me.label92.Name = "label92"
        Me.label92.Size = New System.Drawing.Size(45, 13)
        Me.label92.TabIndex = 165
        Me.label92.Text = "+84"
        '
        'TableTwoTextBox84
        '
        Me.TableTwoTextBox84.Location = New System.Drawing.Point(736, 274)
        Me.TableTwoTextBox84.Name = "TableTwoTextBox84"
        Me.TableTwoTextBox84.Size = New System.Drawing.Size(100, 20)
        Me.TableTwoTextBox84.TabIndex = 166
        '
        'label93
        '
        Me.label93.AutoSize = True
        Me.label93.Location = New System.Drawing.Point(686, 301)
        Me.label93.Name = "label93"
        Me.label93.Size = New System.Drawing.Size(45, 13)
        Me.label93.TabIndex = 167
        Me.label93.Text = "+108"
        '
        'TableTwoTextBox108
        '
        Me.TableTwoTextBox108.Location = New System.Drawing.Point(736, 298)
        Me.TableTwoTextBox108.Name = "TableTwoTextBox108"
        Me.TableTwoTextBox108.Size = New System.Drawing.Size(100, 20)
        Me.TableTwoTextBox108.TabIndex = 168
        '
        'label94
        '
        Me.label94.AutoSize = True
        Me.label94.Location = New System.Drawing.Point(686, 325)
        Me.label94.Name = "label94"
        Me.label94.Size = New System.Drawing.Size(45, 13)
        Me.label94.TabIndex = 169
        Me.label94.Text = "+112"
        '
        'TableTwoTextBox112
        '
        Me.TableTwoTextBox112.Location = New System.Drawing.Point(736, 322)
        Me.TableTwoTextBox112.Name = "TableTwoTextBox112"
        Me.TableTwoTextBox112.Size = New System.Drawing.Size(100, 20)
        Me.TableTwoTextBox112.TabIndex = 170
        '
        'label95
        '
        Me.label95.AutoSize = True
        Me.label95.Location = New System.Drawing.Point(686, 349)
        Me.label95.Name = "label95"
        Me.label95.Size = New System.Drawing.Size(45, 13)
        Me.label95.TabIndex = 171
        Me.label95.Text = "+116"
        '
        'TableTwoTextBox116
        '
        Me.TableTwoTextBox116.Location = New System.Drawing.Point(736, 346)
        Me.TableTwoTextBox116.Name = "TableTwoTextBox116"
        Me.TableTwoTextBox116.Size = New System.Drawing.Size(100, 20)
        Me.TableTwoTextBox116.TabIndex = 172
        '
        'label96
        '
        Me.label96.AutoSize = True
        Me.label96.Location = New System.Drawing.Point(686, 373)
        Me.label96.Name = "label96"
        Me.label96.Size = New System.Drawing.Size(45, 13)
        Me.label96.TabIndex = 173
        Me.label96.Text = "+120"
        '
        'TableTwoTextBox120
        '
        Me.TableTwoTextBox120.Location = New System.Drawing.Point(736, 370)
        Me.TableTwoTextBox120.Name = "TableTwoTextBox120"
        Me.TableTwoTextBox120.Size = New System.Drawing.Size(100, 20)
        Me.TableTwoTextBox120.TabIndex = 174
        '
        'label97
        '
        Me.label97.AutoSize = True
        Me.label97.Location = New System.Drawing.Point(686, 397)
        Me.label97.Name = "label97"
        Me.label97.Size = New System.Drawing.Size(45, 13)
        Me.label97.TabIndex = 175
        Me.label97.Text = "+144"
        '
        'TableTwoTextBox144
        '
        Me.TableTwoTextBox144.Location = New System.Drawing.Point(736, 394)
        Me.TableTwoTextBox144.Name = "TableTwoTextBox144"
        Me.TableTwoTextBox144.Size = New System.Drawing.Size(100, 20)
        Me.TableTwoTextBox144.TabIndex = 176
        '
        'label98
        '
        Me.label98.AutoSize = True
        Me.label98.Location = New System.Drawing.Point(686, 421)
        Me.label98.Name = "label98"
        Me.label98.Size = New System.Drawing.Size(45, 13)
        Me.label98.TabIndex = 177
        Me.label98.Text = "+148"
        '
        'TableTwoTextBox148
        '
        Me.TableTwoTextBox148.Location = New System.Drawing.Point(736, 418)
        Me.TableTwoTextBox148.Name = "TableTwoTextBox148"
        Me.TableTwoTextBox148.Size = New System.Drawing.Size(100, 20)
        Me.TableTwoTextBox148.TabIndex = 178
        '
        'label99
        '
        Me.label99.AutoSize = True
        Me.label99.Location = New System.Drawing.Point(856, 8)
        Me.label99.Name = "label99"
        Me.label99.Size = New System.Drawing.Size(46, 13)
        Me.label99.TabIndex = 179
        Me.label99.Text = "Table 3"
        '
        'button9
        '
        Me.button9.Location = New System.Drawing.Point(856, 26)
        Me.button9.Name = "button9"
        Me.button9.Size = New System.Drawing.Size(75, 23)
        Me.button9.TabIndex = 180
        Me.button9.Text = "Export"
        Me.button9.UseVisualStyleBackColor = True
        '
        'button10
        '
        Me.button10.Location = New System.Drawing.Point(936, 26)
        Me.button10.Name = "button10"
        Me.button10.Size = New System.Drawing.Size(75, 23)
        Me.button10.TabIndex = 181
        Me.button10.Text = "Import"
        Me.button10.UseVisualStyleBackColor = True
        '
        'label100
        '
        Me.label100.AutoSize = True
        Me.label100.Location = New System.Drawing.Point(856, 61)
        Me.label100.Name = "label100"
        Me.label100.Size = New System.Drawing.Size(45, 13)
        Me.label100.TabIndex = 182
        Me.label100.Text = "+0"
        '
        'TableThreeTextBox0
        '
        Me.TableThreeTextBox0.Location = New System.Drawing.Point(906, 58)
        Me.TableThreeTextBox0.Name = "TableThreeTextBox0"
        Me.TableThreeTextBox0.Size = New System.Drawing.Size(100, 20)
        Me.TableThreeTextBox0.TabIndex = 183
        '
        'label101
        '
        Me.label101.AutoSize = True
        Me.label101.Location = New System.Drawing.Point(856, 85)
        Me.label101.Name = "label101"
        Me.label101.Size = New System.Drawing.Size(45, 13)
        Me.label101.TabIndex = 184
        Me.label101.Text = "+12"
        '
        'TableThreeTextBox12
        '
        Me.TableThreeTextBox12.Location = New System.Drawing.Point(906, 82)
        Me.TableThreeTextBox12.Name = "TableThreeTextBox12"
        Me.TableThreeTextBox12.Size = New System.Drawing.Size(100, 20)
        Me.TableThreeTextBox12.TabIndex = 185
        '
        'label102
        '
        Me.label102.AutoSize = True
        Me.label102.Location = New System.Drawing.Point(856, 109)
        Me.label102.Name = "label102"
        Me.label102.Size = New System.Drawing.Size(45, 13)
        Me.label102.TabIndex = 186
        Me.label102.Text = "+24"
        '
        'TableThreeTextBox24
        '
        Me.TableThreeTextBox24.Location = New System.Drawing.Point(906, 106)
        Me.TableThreeTextBox24.Name = "TableThreeTextBox24"
        Me.TableThreeTextBox24.Size = New System.Drawing.Size(100, 20)
        Me.TableThreeTextBox24.TabIndex = 187
        '
        'label103
        '
        Me.label103.AutoSize = True
        Me.label103.Location = New System.Drawing.Point(856, 133)
        Me.label103.Name = "label103"
        Me.label103.Size = New System.Drawing.Size(45, 13)
        Me.label103.TabIndex = 188
        Me.label103.Text = "+36"
        '
        'TableThreeTextBox36
        '
        Me.TableThreeTextBox36.Location = New System.Drawing.Point(906, 130)
        Me.TableThreeTextBox36.Name = "TableThreeTextBox36"
        Me.TableThreeTextBox36.Size = New System.Drawing.Size(100, 20)
        Me.TableThreeTextBox36.TabIndex = 189
        '
        'label104
        '
        Me.label104.AutoSize = True
        Me.label104.Location = New System.Drawing.Point(856, 157)
        Me.label104.Name = "label104"
        Me.label104.Size = New System.Drawing.Size(45, 13)
        Me.label104.TabIndex = 190
        Me.label104.Text = "+44"
        '
        'TableThreeTextBox44
        '
        Me.TableThreeTextBox44.Location = New System.Drawing.Point(906, 154)
        Me.TableThreeTextBox44.Name = "TableThreeTextBox44"
        Me.TableThreeTextBox44.Size = New System.Drawing.Size(100, 20)
        Me.TableThreeTextBox44.TabIndex = 191
        '
        'label105
        '
        Me.label105.AutoSize = True
        Me.label105.Location = New System.Drawing.Point(856, 181)
        Me.label105.Name = "label105"
        Me.label105.Size = New System.Drawing.Size(45, 13)
        Me.label105.TabIndex = 192
        Me.label105.Text = "+48"
        '
        'TableThreeTextBox48
        '
        Me.TableThreeTextBox48.Location = New System.Drawing.Point(906, 178)
        Me.TableThreeTextBox48.Name = "TableThreeTextBox48"
        Me.TableThreeTextBox48.Size = New System.Drawing.Size(100, 20)
        Me.TableThreeTextBox48.TabIndex = 193
        '
        'label106
        '
        Me.label106.AutoSize = True
        Me.label106.Location = New System.Drawing.Point(856, 205)
        Me.label106.Name = "label106"
        Me.label106.Size = New System.Drawing.Size(45, 13)
        Me.label106.TabIndex = 194
        Me.label106.Text = "+52"
        '
        'TableThreeTextBox52
        '
        Me.TableThreeTextBox52.Location = New System.Drawing.Point(906, 202)
        Me.TableThreeTextBox52.Name = "TableThreeTextBox52"
        Me.TableThreeTextBox52.Size = New System.Drawing.Size(100, 20)
        Me.TableThreeTextBox52.TabIndex = 195
        '
        'label107
        '
        Me.label107.AutoSize = True
        Me.label107.Location = New System.Drawing.Point(856, 229)
        Me.label107.Name = "label107"
        Me.label107.Size = New System.Drawing.Size(45, 13)
        Me.label107.TabIndex = 196
        Me.label107.Text = "+56"
        '
        'TableThreeTextBox56
        '
        Me.TableThreeTextBox56.Location = New System.Drawing.Point(906, 226)
        Me.TableThreeTextBox56.Name = "TableThreeTextBox56"
        Me.TableThreeTextBox56.Size = New System.Drawing.Size(100, 20)
        Me.TableThreeTextBox56.TabIndex = 197
        '
        'label108
        '
        Me.label108.AutoSize = True
        Me.label108.Location = New System.Drawing.Point(856, 253)
        Me.label108.Name = "label108"
        Me.label108.Size = New System.Drawing.Size(45, 13)
        Me.label108.TabIndex = 198
        Me.label108.Text = "+80"
        '
        'TableThreeTextBox80
        '
        Me.TableThreeTextBox80.Location = New System.Drawing.Point(906, 250)
        Me.TableThreeTextBox80.Name = "TableThreeTextBox80"
        Me.TableThreeTextBox80.Size = New System.Drawing.Size(100, 20)
        Me.TableThreeTextBox80.TabIndex = 199
        '
        'label109
        '
        Me.label109.AutoSize = True
        Me.label109.Location = New System.Drawing.Point(856, 277)
        Me.label109.Name = "label109"
        Me.label109.Size = New System.Drawing.Size(45, 13)
        Me.label109.TabIndex = 200
        Me.label109.Text = "+84"
        '
        'TableThreeTextBox84
        '
        Me.TableThreeTextBox84.Location = New System.Drawing.Point(906, 274)
        Me.TableThreeTextBox84.Name = "TableThreeTextBox84"
        Me.TableThreeTextBox84.Size = New System.Drawing.Size(100, 20)
        Me.TableThreeTextBox84.TabIndex = 201
        '
        'label110
        '
        Me.label110.AutoSize = True
        Me.label110.Location = New System.Drawing.Point(856, 301)
        Me.label110.Name = "label110"
        Me.label110.Size = New System.Drawing.Size(45, 13)
        Me.label110.TabIndex = 202
        Me.label110.Text = "+108"
        '
        'TableThreeTextBox108
        '
        Me.TableThreeTextBox108.Location = New System.Drawing.Point(906, 298)
        Me.TableThreeTextBox108.Name = "TableThreeTextBox108"
        Me.TableThreeTextBox108.Size = New System.Drawing.Size(100, 20)
        Me.TableThreeTextBox108.TabIndex = 203
        '
        'label111
        '
        Me.label111.AutoSize = True
        Me.label111.Location = New System.Drawing.Point(856, 325)
        Me.label111.Name = "label111"
        Me.label111.Size = New System.Drawing.Size(45, 13)
        Me.label111.TabIndex = 204
        Me.label111.Text = "+112"
        '
        'TableThreeTextBox112
        '
        Me.TableThreeTextBox112.Location = New System.Drawing.Point(906, 322)
        Me.TableThreeTextBox112.Name = "TableThreeTextBox112"
        Me.TableThreeTextBox112.Size = New System.Drawing.Size(100, 20)
        Me.TableThreeTextBox112.TabIndex = 205
        '
        'label112
        '
        Me.label112.AutoSize = True
        Me.label112.Location = New System.Drawing.Point(856, 349)
        Me.label112.Name = "label112"
        Me.label112.Size = New System.Drawing.Size(45, 13)
        Me.label112.TabIndex = 206
        Me.label112.Text = "+116"
        '
        'TableThreeTextBox116
        '
        Me.TableThreeTextBox116.Location = New System.Drawing.Point(906, 346)
        Me.TableThreeTextBox116.Name = "TableThreeTextBox116"
        Me.TableThreeTextBox116.Size = New System.Drawing.Size(100, 20)
        Me.TableThreeTextBox116.TabIndex = 207
        '
        'label113
        '
        Me.label113.AutoSize = True
        Me.label113.Location = New System.Drawing.Point(856, 373)
        Me.label113.Name = "label113"
        Me.label113.Size = New System.Drawing.Size(45, 13)
        Me.label113.TabIndex = 208
        Me.label113.Text = "+120"
        '
        'TableThreeTextBox120
        '
        Me.TableThreeTextBox120.Location = New System.Drawing.Point(906, 370)
        Me.TableThreeTextBox120.Name = "TableThreeTextBox120"
        Me.TableThreeTextBox120.Size = New System.Drawing.Size(100, 20)
        Me.TableThreeTextBox120.TabIndex = 209
        '
        'label114
        '
        Me.label114.AutoSize = True
        Me.label114.Location = New System.Drawing.Point(856, 397)
        Me.label114.Name = "label114"
        Me.label114.Size = New System.Drawing.Size(45, 13)
        Me.label114.TabIndex = 210
        Me.label114.Text = "+144"
        '
        'TableThreeTextBox144
        '
        Me.TableThreeTextBox144.Location = New System.Drawing.Point(906, 394)
        Me.TableThreeTextBox144.Name = "TableThreeTextBox144"
        Me.TableThreeTextBox144.Size = New System.Drawing.Size(100, 20)
        Me.TableThreeTextBox144.TabIndex = 211
        '
        'label115
        '
        Me.label115.AutoSize = True
        Me.label115.Location = New System.Drawing.Point(856, 421)
        Me.label115.Name = "label115"
        Me.label115.Size = New System.Drawing.Size(45, 13)
        Me.label115.TabIndex = 212
        Me.label115.Text = "+148"
        '
        'TableThreeTextBox148
        '
        Me.TableThreeTextBox148.Location = New System.Drawing.Point(906, 418)
        Me.TableThreeTextBox148.Name = "TableThreeTextBox148"
        Me.TableThreeTextBox148.Size = New System.Drawing.Size(100, 20)
        Me.TableThreeTextBox148.TabIndex = 213
        '
        'label116
        '
        Me.label116.AutoSize = True
        Me.label116.Location = New System.Drawing.Point(6, 8)
        Me.label116.Name = "label116"
        Me.label116.Size = New System.Drawing.Size(46, 13)
        Me.label116.TabIndex = 214
        Me.label116.Text = "Group 1"
        '
        'button11
        '
        Me.button11.Location = New System.Drawing.Point(6, 26)
        Me.button11.Name = "button11"
        Me.button11.Size = New System.Drawing.Size(75, 23)
        Me.button11.TabIndex = 215
        Me.button11.Text = "Export"
        Me.button11.UseVisualStyleBackColor = True
        '
        'button12
        '
        Me.button12.Location = New System.Drawing.Point(86, 26)
        Me.button12.Name = "button12"
        Me.button12.Size = New System.Drawing.Size(75, 23)
        Me.button12.TabIndex = 216
        Me.button12.Text = "Import"
        Me.button12.UseVisualStyleBackColor = True
        '
        'label117
        '
        Me.label117.AutoSize = True
        Me.label117.Location = New System.Drawing.Point(6, 61)
        Me.label117.Name = "label117"
        Me.label117.Size = New System.Drawing.Size(45, 13)
        Me.label117.TabIndex = 217
        Me.label117.Text = "+0"
        '
        'FirstGroupTextBox0
        '
        Me.FirstGroupTextBox0.Location = New System.Drawing.Point(56, 58)
        Me.FirstGroupTextBox0.Name = "FirstGroupTextBox0"
        Me.FirstGroupTextBox0.Size = New System.Drawing.Size(100, 20)
        Me.FirstGroupTextBox0.TabIndex = 218
        '
        'label118
        '
        Me.label118.AutoSize = True
        Me.label118.Location = New System.Drawing.Point(6, 85)
        Me.label118.Name = "label118"
        Me.label118.Size = New System.Drawing.Size(45, 13)
        Me.label118.TabIndex = 219
        Me.label118.Text = "+4"
        '
        'FirstGroupTextBox4
        '
        Me.FirstGroupTextBox4.Location = New System.Drawing.Point(56, 82)
        Me.FirstGroupTextBox4.Name = "FirstGroupTextBox4"
        Me.FirstGroupTextBox4.Size = New System.Drawing.Size(100, 20)
        Me.FirstGroupTextBox4.TabIndex = 220
        '
        'label119
        '
        Me.label119.AutoSize = True
        Me.label119.Location = New System.Drawing.Point(6, 109)
        Me.label119.Name = "label119"
        Me.label119.Size = New System.Drawing.Size(45, 13)
        Me.label119.TabIndex = 221
        Me.label119.Text = "+10"
        '
        'FirstGroupTextBox10
        '
        Me.FirstGroupTextBox10.Location = New System.Drawing.Point(56, 106)
        Me.FirstGroupTextBox10.Name = "FirstGroupTextBox10"
        Me.FirstGroupTextBox10.Size = New System.Drawing.Size(100, 20)
        Me.FirstGroupTextBox10.TabIndex = 222
        '
        'label120
        '
        Me.label120.AutoSize = True
        Me.label120.Location = New System.Drawing.Point(6, 133)
        Me.label120.Name = "label120"
        Me.label120.Size = New System.Drawing.Size(45, 13)
        Me.label120.TabIndex = 223
        Me.label120.Text = "+11"
        '
        'FirstGroupTextBox11
        '
        Me.FirstGroupTextBox11.Location = New System.Drawing.Point(56, 130)
        Me.FirstGroupTextBox11.Name = "FirstGroupTextBox11"
        Me.FirstGroupTextBox11.Size = New System.Drawing.Size(100, 20)
        Me.FirstGroupTextBox11.TabIndex = 224
        '
        'label121
        '
        Me.label121.AutoSize = True
        Me.label121.Location = New System.Drawing.Point(6, 157)
        Me.label121.Name = "label121"
        Me.label121.Size = New System.Drawing.Size(45, 13)
        Me.label121.TabIndex = 225
        Me.label121.Text = "+14"
        '
        'FirstGroupTextBox14
        '
        Me.FirstGroupTextBox14.Location = New System.Drawing.Point(56, 154)
        Me.FirstGroupTextBox14.Name = "FirstGroupTextBox14"
        Me.FirstGroupTextBox14.Size = New System.Drawing.Size(100, 20)
        Me.FirstGroupTextBox14.TabIndex = 226
        '
        'label122
        '
        Me.label122.AutoSize = True
        Me.label122.Location = New System.Drawing.Point(6, 181)
        Me.label122.Name = "label122"
        Me.label122.Size = New System.Drawing.Size(45, 13)
        Me.label122.TabIndex = 227
        Me.label122.Text = "+15"
        '
        'FirstGroupTextBox15
        '
        Me.FirstGroupTextBox15.Location = New System.Drawing.Point(56, 178)
        Me.FirstGroupTextBox15.Name = "FirstGroupTextBox15"
        Me.FirstGroupTextBox15.Size = New System.Drawing.Size(100, 20)
        Me.FirstGroupTextBox15.TabIndex = 228
        '
        'label123
        '
        Me.label123.AutoSize = True
        Me.label123.Location = New System.Drawing.Point(6, 205)
        Me.label123.Name = "label123"
        Me.label123.Size = New System.Drawing.Size(45, 13)
        Me.label123.TabIndex = 229
        Me.label123.Text = "+16"
        '
        'FirstGroupTextBox16
        '
        Me.FirstGroupTextBox16.Location = New System.Drawing.Point(56, 202)
        Me.FirstGroupTextBox16.Name = "FirstGroupTextBox16"
        Me.FirstGroupTextBox16.Size = New System.Drawing.Size(100, 20)
        Me.FirstGroupTextBox16.TabIndex = 230
        '
        'label124
        '
        Me.label124.AutoSize = True
        Me.label124.Location = New System.Drawing.Point(6, 229)
        Me.label124.Name = "label124"
        Me.label124.Size = New System.Drawing.Size(45, 13)
        Me.label124.TabIndex = 231
        Me.label124.Text = "+20"
        '
        'FirstGroupTextBox20
        '
        Me.FirstGroupTextBox20.Location = New System.Drawing.Point(56, 226)
        Me.FirstGroupTextBox20.Name = "FirstGroupTextBox20"
        Me.FirstGroupTextBox20.Size = New System.Drawing.Size(100, 20)
        Me.FirstGroupTextBox20.TabIndex = 232
        '
        'label125
        '
        Me.label125.AutoSize = True
        Me.label125.Location = New System.Drawing.Point(6, 253)
        Me.label125.Name = "label125"
        Me.label125.Size = New System.Drawing.Size(45, 13)
        Me.label125.TabIndex = 233
        Me.label125.Text = "+24"
        '
        'FirstGroupTextBox24
        '
        Me.FirstGroupTextBox24.Location = New System.Drawing.Point(56, 250)
        Me.FirstGroupTextBox24.Name = "FirstGroupTextBox24"
        Me.FirstGroupTextBox24.Size = New System.Drawing.Size(100, 20)
        Me.FirstGroupTextBox24.TabIndex = 234
        '
        'label126
        '
        Me.label126.AutoSize = True
        Me.label126.Location = New System.Drawing.Point(6, 277)
        Me.label126.Name = "label126"
        Me.label126.Size = New System.Drawing.Size(45, 13)
        Me.label126.TabIndex = 235
        Me.label126.Text = "+36"
        '
        'FirstGroupTextBox36
        '
        Me.FirstGroupTextBox36.Location = New System.Drawing.Point(56, 274)
        Me.FirstGroupTextBox36.Name = "FirstGroupTextBox36"
        Me.FirstGroupTextBox36.Size = New System.Drawing.Size(100, 20)
        Me.FirstGroupTextBox36.TabIndex = 236
        '
        'label127
        '
        Me.label127.AutoSize = True
        Me.label127.Location = New System.Drawing.Point(6, 301)
        Me.label127.Name = "label127"
        Me.label127.Size = New System.Drawing.Size(45, 13)
        Me.label127.TabIndex = 237
        Me.label127.Text = "+40"
        '
        'FirstGroupTextBox40
        '
        Me.FirstGroupTextBox40.Location = New System.Drawing.Point(56, 298)
        Me.FirstGroupTextBox40.Name = "FirstGroupTextBox40"
        Me.FirstGroupTextBox40.Size = New System.Drawing.Size(100, 20)
        Me.FirstGroupTextBox40.TabIndex = 238
        '
        'label128
        '
        Me.label128.AutoSize = True
        Me.label128.Location = New System.Drawing.Point(6, 325)
        Me.label128.Name = "label128"
        Me.label128.Size = New System.Drawing.Size(45, 13)
        Me.label128.TabIndex = 239
        Me.label128.Text = "+52"
        '
        'FirstGroupTextBox52
        '
        Me.FirstGroupTextBox52.Location = New System.Drawing.Point(56, 322)
        Me.FirstGroupTextBox52.Name = "FirstGroupTextBox52"
        Me.FirstGroupTextBox52.Size = New System.Drawing.Size(100, 20)
        Me.FirstGroupTextBox52.TabIndex = 240
        '
        'label129
        '
        Me.label129.AutoSize = True
        Me.label129.Location = New System.Drawing.Point(176, 8)
        Me.label129.Name = "label129"
        Me.label129.Size = New System.Drawing.Size(46, 13)
        Me.label129.TabIndex = 241
        Me.label129.Text = "Group 2"
        '
        'button13
        '
        Me.button13.Location = New System.Drawing.Point(176, 26)
        Me.button13.Name = "button13"
        Me.button13.Size = New System.Drawing.Size(75, 23)
        Me.button13.TabIndex = 242
        Me.button13.Text = "Export"
        Me.button13.UseVisualStyleBackColor = True
        '
        'button14
        '
        Me.button14.Location = New System.Drawing.Point(256, 26)
        Me.button14.Name = "button14"
        Me.button14.Size = New System.Drawing.Size(75, 23)
        Me.button14.TabIndex = 243
        Me.button14.Text = "Import"
        Me.button14.UseVisualStyleBackColor = True
        '
        'label130
        '
        Me.label130.AutoSize = True
        Me.label130.Location = New System.Drawing.Point(176, 61)
        Me.label130.Name = "label130"
        Me.label130.Size = New System.Drawing.Size(45, 13)
        Me.label130.TabIndex = 244
        Me.label130.Text = "+0"
        '
        'SecondGroupTextBox0
        '
        Me.SecondGroupTextBox0.Location = New System.Drawing.Point(226, 58)
        Me.SecondGroupTextBox0.Name = "SecondGroupTextBox0"
        Me.SecondGroupTextBox0.Size = New System.Drawing.Size(100, 20)
        Me.SecondGroupTextBox0.TabIndex = 245
        '
        'label131
        '
        Me.label131.AutoSize = True
        Me.label131.Location = New System.Drawing.Point(176, 85)
        Me.label131.Name = "label131"
        Me.label131.Size = New System.Drawing.Size(45, 13)
        Me.label131.TabIndex = 246
        Me.label131.Text = "+4"
        '
        'SecondGroupTextBox4
        '
        Me.SecondGroupTextBox4.Location = New System.Drawing.Point(226, 82)
        Me.SecondGroupTextBox4.Name = "SecondGroupTextBox4"
        Me.SecondGroupTextBox4.Size = New System.Drawing.Size(100, 20)
        Me.SecondGroupTextBox4.TabIndex = 247
        '
        'label132
        '
        Me.label132.AutoSize = True
        Me.label132.Location = New System.Drawing.Point(176, 109)
        Me.label132.Name = "label132"
        Me.label132.Size = New System.Drawing.Size(45, 13)
        Me.label132.TabIndex = 248
        Me.label132.Text = "+10"
        '
        'SecondGroupTextBox10
        '
        Me.SecondGroupTextBox10.Location = New System.Drawing.Point(226, 106)
        Me.SecondGroupTextBox10.Name = "SecondGroupTextBox10"
        Me.SecondGroupTextBox10.Size = New System.Drawing.Size(100, 20)
        Me.SecondGroupTextBox10.TabIndex = 249
        '
        'label133
        '
        Me.label133.AutoSize = True
        Me.label133.Location = New System.Drawing.Point(176, 133)
        Me.label133.Name = "label133"
        Me.label133.Size = New System.Drawing.Size(45, 13)
        Me.label133.TabIndex = 250
        Me.label133.Text = "+11"
        '
        'SecondGroupTextBox11
        '
        Me.SecondGroupTextBox11.Location = New System.Drawing.Point(226, 130)
        Me.SecondGroupTextBox11.Name = "SecondGroupTextBox11"
        Me.SecondGroupTextBox11.Size = New System.Drawing.Size(100, 20)
        Me.SecondGroupTextBox11.TabIndex = 251
        '
        'label134
        '
        Me.label134.AutoSize = True
        Me.label134.Location = New System.Drawing.Point(176, 157)
        Me.label134.Name = "label134"
        Me.label134.Size = New System.Drawing.Size(45, 13)
        Me.label134.TabIndex = 252
        Me.label134.Text = "+14"
        '
        'SecondGroupTextBox14
        '
        Me.SecondGroupTextBox14.Location = New System.Drawing.Point(226, 154)
        Me.SecondGroupTextBox14.Name = "SecondGroupTextBox14"
        Me.SecondGroupTextBox14.Size = New System.Drawing.Size(100, 20)
        Me.SecondGroupTextBox14.TabIndex = 253
        '
        'label135
        '
        Me.label135.AutoSize = True
        Me.label135.Location = New System.Drawing.Point(176, 181)
        Me.label135.Name = "label135"
        Me.label135.Size = New System.Drawing.Size(45, 13)
        Me.label135.TabIndex = 254
        Me.label135.Text = "+15"
        '
        'SecondGroupTextBox15
        '
        Me.SecondGroupTextBox15.Location = New System.Drawing.Point(226, 178)
        Me.SecondGroupTextBox15.Name = "SecondGroupTextBox15"
        Me.SecondGroupTextBox15.Size = New System.Drawing.Size(100, 20)
        Me.SecondGroupTextBox15.TabIndex = 255
        '
        'label136
        '
        Me.label136.AutoSize = True
        Me.label136.Location = New System.Drawing.Point(176, 205)
        Me.label136.Name = "label136"
        Me.label136.Size = New System.Drawing.Size(45, 13)
        Me.label136.TabIndex = 256
        Me.label136.Text = "+16"
        '
        'SecondGroupTextBox16
        '
        Me.SecondGroupTextBox16.Location = New System.Drawing.Point(226, 202)
        Me.SecondGroupTextBox16.Name = "SecondGroupTextBox16"
        Me.SecondGroupTextBox16.Size = New System.Drawing.Size(100, 20)
        Me.SecondGroupTextBox16.TabIndex = 257
        '
        'label137
        '
        Me.label137.AutoSize = True
        Me.label137.Location = New System.Drawing.Point(176, 229)
        Me.label137.Name = "label137"
        Me.label137.Size = New System.Drawing.Size(45, 13)
        Me.label137.TabIndex = 258
        Me.label137.Text = "+20"
        '
        'SecondGroupTextBox20
        '
        Me.SecondGroupTextBox20.Location = New System.Drawing.Point(226, 226)
        Me.SecondGroupTextBox20.Name = "SecondGroupTextBox20"
        Me.SecondGroupTextBox20.Size = New System.Drawing.Size(100, 20)
        Me.SecondGroupTextBox20.TabIndex = 259
        '
        'label138
        '
        Me.label138.AutoSize = True
        Me.label138.Location = New System.Drawing.Point(176, 253)
        Me.label138.Name = "label138"
        Me.label138.Size = New System.Drawing.Size(45, 13)
        Me.label138.TabIndex = 260
        Me.label138.Text = "+24"
        '
        'SecondGroupTextBox24
        '
        Me.SecondGroupTextBox24.Location = New System.Drawing.Point(226, 250)
        Me.SecondGroupTextBox24.Name = "SecondGroupTextBox24"
        Me.SecondGroupTextBox24.Size = New System.Drawing.Size(100, 20)
        Me.SecondGroupTextBox24.TabIndex = 261
        '
        'label139
        '
        Me.label139.AutoSize = True
        Me.label139.Location = New System.Drawing.Point(176, 277)
        Me.label139.Name = "label139"
        Me.label139.Size = New System.Drawing.Size(45, 13)
        Me.label139.TabIndex = 262
        Me.label139.Text = "+36"
        '
        'SecondGroupTextBox36
        '
        Me.SecondGroupTextBox36.Location = New System.Drawing.Point(226, 274)
        Me.SecondGroupTextBox36.Name = "SecondGroupTextBox36"
        Me.SecondGroupTextBox36.Size = New System.Drawing.Size(100, 20)
        Me.SecondGroupTextBox36.TabIndex = 263
        '
        'label140
        '
        Me.label140.AutoSize = True
        Me.label140.Location = New System.Drawing.Point(176, 301)
        Me.label140.Name = "label140"
        Me.label140.Size = New System.Drawing.Size(45, 13)
        Me.label140.TabIndex = 264
        Me.label140.Text = "+40"
        '
        'SecondGroupTextBox40
        '
        Me.SecondGroupTextBox40.Location = New System.Drawing.Point(226, 298)
        Me.SecondGroupTextBox40.Name = "SecondGroupTextBox40"
        Me.SecondGroupTextBox40.Size = New System.Drawing.Size(100, 20)
        Me.SecondGroupTextBox40.TabIndex = 265
        '
        'label141
        '
        Me.label141.AutoSize = True
        Me.label141.Location = New System.Drawing.Point(176, 325)
        Me.label141.Name = "label141"
        Me.label141.Size = New System.Drawing.Size(45, 13)
        Me.label141.TabIndex = 266
        Me.label141.Text = "+52"
        '
        'SecondGroupTextBox52
        '
        Me.SecondGroupTextBox52.Location = New System.Drawing.Point(226, 322)
        Me.SecondGroupTextBox52.Name = "SecondGroupTextBox52"
        Me.SecondGroupTextBox52.Size = New System.Drawing.Size(100, 20)
        Me.SecondGroupTextBox52.TabIndex = 267
        '
        'label142
        '
        Me.label142.AutoSize = True
        Me.label142.Location = New System.Drawing.Point(346, 8)
        Me.label142.Name = "label142"
        Me.label142.Size = New System.Drawing.Size(46, 13)
        Me.label142.TabIndex = 268
        Me.label142.Text = "Group 3"
        '
        'button15
        '
        Me.button15.Location = New System.Drawing.Point(346, 26)
        Me.button15.Name = "button15"
        Me.button15.Size = New System.Drawing.Size(75, 23)
        Me.button15.TabIndex = 269
        Me.button15.Text = "Export"
        Me.button15.UseVisualStyleBackColor = True
        '
        'button16
        '
        Me.button16.Location = New System.Drawing.Point(426, 26)
        Me.button16.Name = "button16"
        Me.button16.Size = New System.Drawing.Size(75, 23)
        Me.button16.TabIndex = 270
        Me.button16.Text = "Import"
        Me.button16.UseVisualStyleBackColor = True
        '
        'label143
        '
        Me.label143.AutoSize = True
        Me.label143.Location = New System.Drawing.Point(346, 61)
        Me.label143.Name = "label143"
        Me.label143.Size = New System.Drawing.Size(45, 13)
        Me.label143.TabIndex = 271
        Me.label143.Text = "+0"
        '
        'ThirdGroupTextBox0
        '
        Me.ThirdGroupTextBox0.Location = New System.Drawing.Point(396, 58)
        Me.ThirdGroupTextBox0.Name = "ThirdGroupTextBox0"
        Me.ThirdGroupTextBox0.Size = New System.Drawing.Size(100, 20)
        Me.ThirdGroupTextBox0.TabIndex = 272
        '
        'label144
        '
        Me.label144.AutoSize = True
        Me.label144.Location = New System.Drawing.Point(346, 85)
        Me.label144.Name = "label144"
        Me.label144.Size = New System.Drawing.Size(45, 13)
        Me.label144.TabIndex = 273
        Me.label144.Text = "+4"
        '
        'ThirdGroupTextBox4
        '
        Me.ThirdGroupTextBox4.Location = New System.Drawing.Point(396, 82)
        Me.ThirdGroupTextBox4.Name = "ThirdGroupTextBox4"
        Me.ThirdGroupTextBox4.Size = New System.Drawing.Size(100, 20)
        Me.ThirdGroupTextBox4.TabIndex = 274
        '
        'label145
        '
        Me.label145.AutoSize = True
        Me.label145.Location = New System.Drawing.Point(346, 109)
        Me.label145.Name = "label145"
        Me.label145.Size = New System.Drawing.Size(45, 13)
        Me.label145.TabIndex = 275
        Me.label145.Text = "+10"
        '
        'ThirdGroupTextBox10
        '
        Me.ThirdGroupTextBox10.Location = New System.Drawing.Point(396, 106)
        Me.ThirdGroupTextBox10.Name = "ThirdGroupTextBox10"
        Me.ThirdGroupTextBox10.Size = New System.Drawing.Size(100, 20)
        Me.ThirdGroupTextBox10.TabIndex = 276
        '
        'label146
        '
        Me.label146.AutoSize = True
        Me.label146.Location = New System.Drawing.Point(346, 133)
        Me.label146.Name = "label146"
        Me.label146.Size = New System.Drawing.Size(45, 13)
        Me.label146.TabIndex = 277
        Me.label146.Text = "+11"
        '
        'ThirdGroupTextBox11
        '
        Me.ThirdGroupTextBox11.Location = New System.Drawing.Point(396, 130)
        Me.ThirdGroupTextBox11.Name = "ThirdGroupTextBox11"
        Me.ThirdGroupTextBox11.Size = New System.Drawing.Size(100, 20)
        Me.ThirdGroupTextBox11.TabIndex = 278
        '
        'label147
        '
        Me.label147.AutoSize = True
        Me.label147.Location = New System.Drawing.Point(346, 157)
        Me.label147.Name = "label147"
        Me.label147.Size = New System.Drawing.Size(45, 13)
        Me.label147.TabIndex = 279
        Me.label147.Text = "+14"
        '
        'ThirdGroupTextBox14
        '
        Me.ThirdGroupTextBox14.Location = New System.Drawing.Point(396, 154)
        Me.ThirdGroupTextBox14.Name = "ThirdGroupTextBox14"
        Me.ThirdGroupTextBox14.Size = New System.Drawing.Size(100, 20)
        Me.ThirdGroupTextBox14.TabIndex = 280
        '
        'label148
        '
        Me.label148.AutoSize = True
        Me.label148.Location = New System.Drawing.Point(346, 181)
        Me.label148.Name = "label148"
        Me.label148.Size = New System.Drawing.Size(45, 13)
        Me.label148.TabIndex = 281
        Me.label148.Text = "+15"
        '
        'ThirdGroupTextBox15
        '
        Me.ThirdGroupTextBox15.Location = New System.Drawing.Point(396, 178)
        Me.ThirdGroupTextBox15.Name = "ThirdGroupTextBox15"
        Me.ThirdGroupTextBox15.Size = New System.Drawing.Size(100, 20)
        Me.ThirdGroupTextBox15.TabIndex = 282
        '
        'label149
        '
        Me.label149.AutoSize = True
        Me.label149.Location = New System.Drawing.Point(346, 205)
        Me.label149.Name = "label149"
        Me.label149.Size = New System.Drawing.Size(45, 13)
        Me.label149.TabIndex = 283
        Me.label149.Text = "+16"
        '
        'ThirdGroupTextBox16
        '
        Me.ThirdGroupTextBox16.Location = New System.Drawing.Point(396, 202)
        Me.ThirdGroupTextBox16.Name = "ThirdGroupTextBox16"
        Me.ThirdGroupTextBox16.Size = New System.Drawing.Size(100, 20)
        Me.ThirdGroupTextBox16.TabIndex = 284
        '
        'label150
        '
        Me.label150.AutoSize = True
        Me.label150.Location = New System.Drawing.Point(346, 229)
        Me.label150.Name = "label150"
        Me.label150.Size = New System.Drawing.Size(45, 13)
        Me.label150.TabIndex = 285
        Me.label150.Text = "+20"
        '
        'ThirdGroupTextBox20
        '
        Me.ThirdGroupTextBox20.Location = New System.Drawing.Point(396, 226)
        Me.ThirdGroupTextBox20.Name = "ThirdGroupTextBox20"
        Me.ThirdGroupTextBox20.Size = New System.Drawing.Size(100, 20)
        Me.ThirdGroupTextBox20.TabIndex = 286
        '
        'label151
        '
        Me.label151.AutoSize = True
        Me.label151.Location = New System.Drawing.Point(346, 253)
        Me.label151.Name = "label151"
        Me.label151.Size = New System.Drawing.Size(45, 13)
        Me.label151.TabIndex = 287
        Me.label151.Text = "+24"
        '
        'ThirdGroupTextBox24
        '
        Me.ThirdGroupTextBox24.Location = New System.Drawing.Point(396, 250)
        Me.ThirdGroupTextBox24.Name = "ThirdGroupTextBox24"
        Me.ThirdGroupTextBox24.Size = New System.Drawing.Size(100, 20)
        Me.ThirdGroupTextBox24.TabIndex = 288
        '
        'label152
        '
        Me.label152.AutoSize = True
        Me.label152.Location = New System.Drawing.Point(346, 277)
        Me.label152.Name = "label152"
        Me.label152.Size = New System.Drawing.Size(45, 13)
        Me.label152.TabIndex = 289
        Me.label152.Text = "+36"
        '
        'ThirdGroupTextBox36
        '
        Me.ThirdGroupTextBox36.Location = New System.Drawing.Point(396, 274)
        Me.ThirdGroupTextBox36.Name = "ThirdGroupTextBox36"
        Me.ThirdGroupTextBox36.Size = New System.Drawing.Size(100, 20)
        Me.ThirdGroupTextBox36.TabIndex = 290
        '
        'label153
        '
        Me.label153.AutoSize = True
        Me.label153.Location = New System.Drawing.Point(346, 301)
        Me.label153.Name = "label153"
        Me.label153.Size = New System.Drawing.Size(45, 13)
        Me.label153.TabIndex = 291
        Me.label153.Text = "+40"
        '
        'ThirdGroupTextBox40
        '
        Me.ThirdGroupTextBox40.Location = New System.Drawing.Point(396, 298)
        Me.ThirdGroupTextBox40.Name = "ThirdGroupTextBox40"
        Me.ThirdGroupTextBox40.Size = New System.Drawing.Size(100, 20)
        Me.ThirdGroupTextBox40.TabIndex = 292
        '
        'label154
        '
        Me.label154.AutoSize = True
        Me.label154.Location = New System.Drawing.Point(346, 325)
        Me.label154.Name = "label154"
        Me.label154.Size = New System.Drawing.Size(45, 13)
        Me.label154.TabIndex = 293
        Me.label154.Text = "+52"
        '
        'ThirdGroupTextBox52
        '
        Me.ThirdGroupTextBox52.Location = New System.Drawing.Point(396, 322)
        Me.ThirdGroupTextBox52.Name = "ThirdGroupTextBox52"
        Me.ThirdGroupTextBox52.Size = New System.Drawing.Size(100, 20)
        Me.ThirdGroupTextBox52.TabIndex = 294
        '
        'label155
        '
        Me.label155.AutoSize = True
        Me.label155.Location = New System.Drawing.Point(516, 8)
        Me.label155.Name = "label155"
        Me.label155.Size = New System.Drawing.Size(46, 13)
        Me.label155.TabIndex = 295
        Me.label155.Text = "Group 4"
        '
        'button17
        '
        Me.button17.Location = New System.Drawing.Point(516, 26)
        Me.button17.Name = "button17"
        Me.button17.Size = New System.Drawing.Size(75, 23)
        Me.button17.TabIndex = 296
        Me.button17.Text = "Export"
        Me.button17.UseVisualStyleBackColor = True
        '
        'button18
        '
        Me.button18.Location = New System.Drawing.Point(596, 26)
        Me.button18.Name = "button18"
        Me.button18.Size = New System.Drawing.Size(75, 23)
        Me.button18.TabIndex = 297
        Me.button18.Text = "Import"
        Me.button18.UseVisualStyleBackColor = True
        '
        'label156
        '
        Me.label156.AutoSize = True
        Me.label156.Location = New System.Drawing.Point(516, 61)
        Me.label156.Name = "label156"
        Me.label156.Size = New System.Drawing.Size(45, 13)
        Me.label156.TabIndex = 298
        Me.label156.Text = "+0"
        '
        'FourthGroupTextBox0
        '
        Me.FourthGroupTextBox0.Location = New System.Drawing.Point(566, 58)
        Me.FourthGroupTextBox0.Name = "FourthGroupTextBox0"
        Me.FourthGroupTextBox0.Size = New System.Drawing.Size(100, 20)
        Me.FourthGroupTextBox0.TabIndex = 299
        '
        'label157
        '
        Me.label157.AutoSize = True
        Me.label157.Location = New System.Drawing.Point(516, 85)
        Me.label157.Name = "label157"
        Me.label157.Size = New System.Drawing.Size(45, 13)
        Me.label157.TabIndex = 300
        Me.label157.Text = "+4"
        '
        'FourthGroupTextBox4
        '
        Me.FourthGroupTextBox4.Location = New System.Drawing.Point(566, 82)
        Me.FourthGroupTextBox4.Name = "FourthGroupTextBox4"
        Me.FourthGroupTextBox4.Size = New System.Drawing.Size(100, 20)
        Me.FourthGroupTextBox4.TabIndex = 301
        '
        'label158
        '
        Me.label158.AutoSize = True
        Me.label158.Location = New System.Drawing.Point(516, 109)
        Me.label158.Name = "label158"
        Me.label158.Size = New System.Drawing.Size(45, 13)
        Me.label158.TabIndex = 302
        Me.label158.Text = "+10"
        '
        'FourthGroupTextBox10
        '
        Me.FourthGroupTextBox10.Location = New System.Drawing.Point(566, 106)
        Me.FourthGroupTextBox10.Name = "FourthGroupTextBox10"
        Me.FourthGroupTextBox10.Size = New System.Drawing.Size(100, 20)
        Me.FourthGroupTextBox10.TabIndex = 303
        '
        'label159
        '
        Me.label159.AutoSize = True
        Me.label159.Location = New System.Drawing.Point(516, 133)
        Me.label159.Name = "label159"
        Me.label159.Size = New System.Drawing.Size(45, 13)
        Me.label159.TabIndex = 304
        Me.label159.Text = "+11"
        '
        'FourthGroupTextBox11
        '
        Me.FourthGroupTextBox11.Location = New System.Drawing.Point(566, 130)
        Me.FourthGroupTextBox11.Name = "FourthGroupTextBox11"
        Me.FourthGroupTextBox11.Size = New System.Drawing.Size(100, 20)
        Me.FourthGroupTextBox11.TabIndex = 305
        '
        'label160
        '
        Me.label160.AutoSize = True
        Me.label160.Location = New System.Drawing.Point(516, 157)
        Me.label160.Name = "label160"
        Me.label160.Size = New System.Drawing.Size(45, 13)
        Me.label160.TabIndex = 306
        Me.label160.Text = "+14"
        '
        'FourthGroupTextBox14
        '
        Me.FourthGroupTextBox14.Location = New System.Drawing.Point(566, 154)
        Me.FourthGroupTextBox14.Name = "FourthGroupTextBox14"
        Me.FourthGroupTextBox14.Size = New System.Drawing.Size(100, 20)
        Me.FourthGroupTextBox14.TabIndex = 307
        '
        'label161
        '
        Me.label161.AutoSize = True
        Me.label161.Location = New System.Drawing.Point(516, 181)
        Me.label161.Name = "label161"
        Me.label161.Size = New System.Drawing.Size(45, 13)
        Me.label161.TabIndex = 308
        Me.label161.Text = "+15"
        '
        'FourthGroupTextBox15
        '
        Me.FourthGroupTextBox15.Location = New System.Drawing.Point(566, 178)
        Me.FourthGroupTextBox15.Name = "FourthGroupTextBox15"
        Me.FourthGroupTextBox15.Size = New System.Drawing.Size(100, 20)
        Me.FourthGroupTextBox15.TabIndex = 309
        '
        'label162
        '
        Me.label162.AutoSize = True
        Me.label162.Location = New System.Drawing.Point(516, 205)
        Me.label162.Name = "label162"
        Me.label162.Size = New System.Drawing.Size(45, 13)
        Me.label162.TabIndex = 310
        Me.label162.Text = "+16"
        '
        'FourthGroupTextBox16
        '
        Me.FourthGroupTextBox16.Location = New System.Drawing.Point(566, 202)
        Me.FourthGroupTextBox16.Name = "FourthGroupTextBox16"
        Me.FourthGroupTextBox16.Size = New System.Drawing.Size(100, 20)
        Me.FourthGroupTextBox16.TabIndex = 311
        '
        'label163
        '
        Me.label163.AutoSize = True
        Me.label163.Location = New System.Drawing.Point(516, 229)
        Me.label163.Name = "label163"
        Me.label163.Size = New System.Drawing.Size(45, 13)
        Me.label163.TabIndex = 312
        Me.label163.Text = "+20"
        '
        'FourthGroupTextBox20
        '
        Me.FourthGroupTextBox20.Location = New System.Drawing.Point(566, 226)
        Me.FourthGroupTextBox20.Name = "FourthGroupTextBox20"
        Me.FourthGroupTextBox20.Size = New System.Drawing.Size(100, 20)
        Me.FourthGroupTextBox20.TabIndex = 313
        '
        'label164
        '
        Me.label164.AutoSize = True
        Me.label164.Location = New System.Drawing.Point(516, 253)
        Me.label164.Name = "label164"
        Me.label164.Size = New System.Drawing.Size(45, 13)
        Me.label164.TabIndex = 314
        Me.label164.Text = "+24"
        '
        'FourthGroupTextBox24
        '
        Me.FourthGroupTextBox24.Location = New System.Drawing.Point(566, 250)
        Me.FourthGroupTextBox24.Name = "FourthGroupTextBox24"
        Me.FourthGroupTextBox24.Size = New System.Drawing.Size(100, 20)
        Me.FourthGroupTextBox24.TabIndex = 315
        '
        'label165
        '
        Me.label165.AutoSize = True
        Me.label165.Location = New System.Drawing.Point(516, 277)
        Me.label165.Name = "label165"
        Me.label165.Size = New System.Drawing.Size(45, 13)
        Me.label165.TabIndex = 316
        Me.label165.Text = "+36"
        '
        'FourthGroupTextBox36
        '
        Me.FourthGroupTextBox36.Location = New System.Drawing.Point(566, 274)
        Me.FourthGroupTextBox36.Name = "FourthGroupTextBox36"
        Me.FourthGroupTextBox36.Size = New System.Drawing.Size(100, 20)
        Me.FourthGroupTextBox36.TabIndex = 317
        '
        'label166
        '
        Me.label166.AutoSize = True
        Me.label166.Location = New System.Drawing.Point(516, 301)
        Me.label166.Name = "label166"
        Me.label166.Size = New System.Drawing.Size(45, 13)
        Me.label166.TabIndex = 318
        Me.label166.Text = "+48"
        '
        'FourthGroupTextBox48
        '
        Me.FourthGroupTextBox48.Location = New System.Drawing.Point(566, 298)
        Me.FourthGroupTextBox48.Name = "FourthGroupTextBox48"
        Me.FourthGroupTextBox48.Size = New System.Drawing.Size(100, 20)
        Me.FourthGroupTextBox48.TabIndex = 319
        '
        'label167
        '
        Me.label167.AutoSize = True
        Me.label167.Location = New System.Drawing.Point(516, 325)
        Me.label167.Name = "label167"
        Me.label167.Size = New System.Drawing.Size(45, 13)
        Me.label167.TabIndex = 320
        Me.label167.Text = "+52"
        '
        'FourthGroupTextBox52
        '
        Me.FourthGroupTextBox52.Location = New System.Drawing.Point(566, 322)
        Me.FourthGroupTextBox52.Name = "FourthGroupTextBox52"
        Me.FourthGroupTextBox52.Size = New System.Drawing.Size(100, 20)
        Me.FourthGroupTextBox52.TabIndex = 321
        '
        'label168
        '
        Me.label168.AutoSize = True
        Me.label168.Location = New System.Drawing.Point(686, 8)
        Me.label168.Name = "label168"
        Me.label168.Size = New System.Drawing.Size(46, 13)
        Me.label168.TabIndex = 322
        Me.label168.Text = "Group 5"
        '
        'button19
        '
        Me.button19.Location = New System.Drawing.Point(686, 26)
        Me.button19.Name = "button19"
        Me.button19.Size = New System.Drawing.Size(75, 23)
        Me.button19.TabIndex = 323
        Me.button19.Text = "Export"
        Me.button19.UseVisualStyleBackColor = True
        '
        'button20
        '
        Me.button20.Location = New System.Drawing.Point(766, 26)
        Me.button20.Name = "button20"
        Me.button20.Size = New System.Drawing.Size(75, 23)
        Me.button20.TabIndex = 324
        Me.button20.Text = "Import"
        Me.button20.UseVisualStyleBackColor = True
        '
        'label169
        '
        Me.label169.AutoSize = True
        Me.label169.Location = New System.Drawing.Point(686, 61)
        Me.label169.Name = "label169"
        Me.label169.Size = New System.Drawing.Size(45, 13)
        Me.label169.TabIndex = 325
        Me.label169.Text = "+0"
        '
        'FifthGroupTextBox0
        '
        Me.FifthGroupTextBox0.Location = New System.Drawing.Point(736, 58)
        Me.FifthGroupTextBox0.Name = "FifthGroupTextBox0"
        Me.FifthGroupTextBox0.Size = New System.Drawing.Size(100, 20)
        Me.FifthGroupTextBox0.TabIndex = 326
        '
        'label170
        '
        Me.label170.AutoSize = True
        Me.label170.Location = New System.Drawing.Point(686, 85)
        Me.label170.Name = "label170"
        Me.label170.Size = New System.Drawing.Size(45, 13)
        Me.label170.TabIndex = 327
        Me.label170.Text = "+4"
        '
        'FifthGroupTextBox4
        '
        Me.FifthGroupTextBox4.Location = New System.Drawing.Point(736, 82)
        Me.FifthGroupTextBox4.Name = "FifthGroupTextBox4"
        Me.FifthGroupTextBox4.Size = New System.Drawing.Size(100, 20)
        Me.FifthGroupTextBox4.TabIndex = 328
        '
        'label171
        '
        Me.label171.AutoSize = True
        Me.label171.Location = New System.Drawing.Point(686, 109)
        Me.label171.Name = "label171"
        Me.label171.Size = New System.Drawing.Size(45, 13)
        Me.label171.TabIndex = 329
        Me.label171.Text = "+10"
        '
        'FifthGroupTextBox10
        '
        Me.FifthGroupTextBox10.Location = New System.Drawing.Point(736, 106)
        Me.FifthGroupTextBox10.Name = "FifthGroupTextBox10"
        Me.FifthGroupTextBox10.Size = New System.Drawing.Size(100, 20)
        Me.FifthGroupTextBox10.TabIndex = 330
        '
        'label172
        '
        Me.label172.AutoSize = True
        Me.label172.Location = New System.Drawing.Point(686, 133)
        Me.label172.Name = "label172"
        Me.label172.Size = New System.Drawing.Size(45, 13)
        Me.label172.TabIndex = 331
        Me.label172.Text = "+11"
        '
        'FifthGroupTextBox11
        '
        Me.FifthGroupTextBox11.Location = New System.Drawing.Point(736, 130)
        Me.FifthGroupTextBox11.Name = "FifthGroupTextBox11"
        Me.FifthGroupTextBox11.Size = New System.Drawing.Size(100, 20)
        Me.FifthGroupTextBox11.TabIndex = 332
        '
        'label173
        '
        Me.label173.AutoSize = True
        Me.label173.Location = New System.Drawing.Point(686, 157)
        Me.label173.Name = "label173"
        Me.label173.Size = New System.Drawing.Size(45, 13)
        Me.label173.TabIndex = 333
        Me.label173.Text = "+14"
        '
        'FifthGroupTextBox14
        '
        Me.FifthGroupTextBox14.Location = New System.Drawing.Point(736, 154)
        Me.FifthGroupTextBox14.Name = "FifthGroupTextBox14"
        Me.FifthGroupTextBox14.Size = New System.Drawing.Size(100, 20)
        Me.FifthGroupTextBox14.TabIndex = 334
        '
        'label174
        '
        Me.label174.AutoSize = True
        Me.label174.Location = New System.Drawing.Point(686, 181)
        Me.label174.Name = "label174"
        Me.label174.Size = New System.Drawing.Size(45, 13)
        Me.label174.TabIndex = 335
        Me.label174.Text = "+15"
        '
        'FifthGroupTextBox15
        '
        Me.FifthGroupTextBox15.Location = New System.Drawing.Point(736, 178)
        Me.FifthGroupTextBox15.Name = "FifthGroupTextBox15"
        Me.FifthGroupTextBox15.Size = New System.Drawing.Size(100, 20)
        Me.FifthGroupTextBox15.TabIndex = 336
        '
        'label175
        '
        Me.label175.AutoSize = True
        Me.label175.Location = New System.Drawing.Point(686, 205)
        Me.label175.Name = "label175"
        Me.label175.Size = New System.Drawing.Size(45, 13)
        Me.label175.TabIndex = 337
        Me.label175.Text = "+16"
        '
        'FifthGroupTextBox16
        '
        Me.FifthGroupTextBox16.Location = New System.Drawing.Point(736, 202)
        Me.FifthGroupTextBox16.Name = "FifthGroupTextBox16"
        Me.FifthGroupTextBox16.Size = New System.Drawing.Size(100, 20)
        Me.FifthGroupTextBox16.TabIndex = 338
        '
        'label176
        '
        Me.label176.AutoSize = True
        Me.label176.Location = New System.Drawing.Point(686, 229)
        Me.label176.Name = "label176"
        Me.label176.Size = New System.Drawing.Size(45, 13)
        Me.label176.TabIndex = 339
        Me.label176.Text = "+20"
        '
        'FifthGroupTextBox20
        '
        Me.FifthGroupTextBox20.Location = New System.Drawing.Point(736, 226)
        Me.FifthGroupTextBox20.Name = "FifthGroupTextBox20"
        Me.FifthGroupTextBox20.Size = New System.Drawing.Size(100, 20)
        Me.FifthGroupTextBox20.TabIndex = 340
        '
        'label177
        '
        Me.label177.AutoSize = True
        Me.label177.Location = New System.Drawing.Point(686, 253)
        Me.label177.Name = "label177"
        Me.label177.Size = New System.Drawing.Size(45, 13)
        Me.label177.TabIndex = 341
        Me.label177.Text = "+24"
        '
        'FifthGroupTextBox24
        '
        Me.FifthGroupTextBox24.Location = New System.Drawing.Point(736, 250)
        Me.FifthGroupTextBox24.Name = "FifthGroupTextBox24"
        Me.FifthGroupTextBox24.Size = New System.Drawing.Size(100, 20)
        Me.FifthGroupTextBox24.TabIndex = 342
        '
        'label178
        '
        Me.label178.AutoSize = True
        Me.label178.Location = New System.Drawing.Point(686, 277)
        Me.label178.Name = "label178"
        Me.label178.Size = New System.Drawing.Size(45, 13)
        Me.label178.TabIndex = 343
        Me.label178.Text = "+36"
        '
        'FifthGroupTextBox36
        '
        Me.FifthGroupTextBox36.Location = New System.Drawing.Point(736, 274)
        Me.FifthGroupTextBox36.Name = "FifthGroupTextBox36"
        Me.FifthGroupTextBox36.Size = New System.Drawing.Size(100, 20)
        Me.FifthGroupTextBox36.TabIndex = 344
        '
        'label179
        '
        Me.label179.AutoSize = True
        Me.label179.Location = New System.Drawing.Point(686, 301)
        Me.label179.Name = "label179"
        Me.label179.Size = New System.Drawing.Size(45, 13)
        Me.label179.TabIndex = 345
        Me.label179.Text = "+40"
        '
        'FifthGroupTextBox40
        '
        Me.FifthGroupTextBox40.Location = New System.Drawing.Point(736, 298)
        Me.FifthGroupTextBox40.Name = "FifthGroupTextBox40"
        Me.FifthGroupTextBox40.Size = New System.Drawing.Size(100, 20)
        Me.FifthGroupTextBox40.TabIndex = 346
        '
        'label180
        '
        Me.label180.AutoSize = True
        Me.label180.Location = New System.Drawing.Point(686, 325)
        Me.label180.Name = "label180"
        Me.label180.Size = New System.Drawing.Size(45, 13)
        Me.label180.TabIndex = 347
        Me.label180.Text = "+52"
        '
        'FifthGroupTextBox52
        '
        Me.FifthGroupTextBox52.Location = New System.Drawing.Point(736, 322)
        Me.FifthGroupTextBox52.Name = "FifthGroupTextBox52"
        Me.FifthGroupTextBox52.Size = New System.Drawing.Size(100, 20)
        Me.FifthGroupTextBox52.TabIndex = 348
        '
        'label181
        '
        Me.label181.AutoSize = True
        Me.label181.Location = New System.Drawing.Point(856, 8)
        Me.label181.Name = "label181"
        Me.label181.Size = New System.Drawing.Size(46, 13)
        Me.label181.TabIndex = 349
        Me.label181.Text = "Group 6"
        '
        'button21
        '
        Me.button21.Location = New System.Drawing.Point(856, 26)
        Me.button21.Name = "button21"
        Me.button21.Size = New System.Drawing.Size(75, 23)
        Me.button21.TabIndex = 350
        Me.button21.Text = "Export"
        Me.button21.UseVisualStyleBackColor = True
        '
        'button22
        '
        Me.button22.Location = New System.Drawing.Point(936, 26)
        Me.button22.Name = "button22"
        Me.button22.Size = New System.Drawing.Size(75, 23)
        Me.button22.TabIndex = 351
        Me.button22.Text = "Import"
        Me.button22.UseVisualStyleBackColor = True
        '
        'label182
        '
        Me.label182.AutoSize = True
        Me.label182.Location = New System.Drawing.Point(856, 61)
        Me.label182.Name = "label182"
        Me.label182.Size = New System.Drawing.Size(45, 13)
        Me.label182.TabIndex = 352
        Me.label182.Text = "+0"
        '
        'SixthGroupTextBox0
        '
        Me.SixthGroupTextBox0.Location = New System.Drawing.Point(906, 58)
        Me.SixthGroupTextBox0.Name = "SixthGroupTextBox0"
        Me.SixthGroupTextBox0.Size = New System.Drawing.Size(100, 20)
        Me.SixthGroupTextBox0.TabIndex = 353
        '
        'label183
        '
        Me.label183.AutoSize = True
        Me.label183.Location = New System.Drawing.Point(856, 85)
        Me.label183.Name = "label183"
        Me.label183.Size = New System.Drawing.Size(45, 13)
        Me.label183.TabIndex = 354
        Me.label183.Text = "+4"
        '
        'SixthGroupTextBox4
        '
        Me.SixthGroupTextBox4.Location = New System.Drawing.Point(906, 82)
        Me.SixthGroupTextBox4.Name = "SixthGroupTextBox4"
        Me.SixthGroupTextBox4.Size = New System.Drawing.Size(100, 20)
        Me.SixthGroupTextBox4.TabIndex = 355
        '
        'label184
        '
        Me.label184.AutoSize = True
        Me.label184.Location = New System.Drawing.Point(856, 109)
        Me.label184.Name = "label184"
        Me.label184.Size = New System.Drawing.Size(45, 13)
        Me.label184.TabIndex = 356
        Me.label184.Text = "+10"
        '
        'SixthGroupTextBox10
        '
        Me.SixthGroupTextBox10.Location = New System.Drawing.Point(906, 106)
        Me.SixthGroupTextBox10.Name = "SixthGroupTextBox10"
        Me.SixthGroupTextBox10.Size = New System.Drawing.Size(100, 20)
        Me.SixthGroupTextBox10.TabIndex = 357
        '
        'label185
        '
        Me.label185.AutoSize = True
        Me.label185.Location = New System.Drawing.Point(856, 133)
        Me.label185.Name = "label185"
        Me.label185.Size = New System.Drawing.Size(45, 13)
        Me.label185.TabIndex = 358
        Me.label185.Text = "+11"
        '
        'SixthGroupTextBox11
        '
        Me.SixthGroupTextBox11.Location = New System.Drawing.Point(906, 130)
        Me.SixthGroupTextBox11.Name = "SixthGroupTextBox11"
        Me.SixthGroupTextBox11.Size = New System.Drawing.Size(100, 20)
        Me.SixthGroupTextBox11.TabIndex = 359
        '
        'label186
        '
        Me.label186.AutoSize = True
        Me.label186.Location = New System.Drawing.Point(856, 157)
        Me.label186.Name = "label186"
        Me.label186.Size = New System.Drawing.Size(45, 13)
        Me.label186.TabIndex = 360
        Me.label186.Text = "+14"
        '
        'SixthGroupTextBox14
        '
        Me.SixthGroupTextBox14.Location = New System.Drawing.Point(906, 154)
        Me.SixthGroupTextBox14.Name = "SixthGroupTextBox14"
        Me.SixthGroupTextBox14.Size = New System.Drawing.Size(100, 20)
        Me.SixthGroupTextBox14.TabIndex = 361
        '
        'label187
        '
        Me.label187.AutoSize = True
        Me.label187.Location = New System.Drawing.Point(856, 181)
        Me.label187.Name = "label187"
        Me.label187.Size = New System.Drawing.Size(45, 13)
        Me.label187.TabIndex = 362
        Me.label187.Text = "+15"
        '
        'SixthGroupTextBox15
        '
        Me.SixthGroupTextBox15.Location = New System.Drawing.Point(906, 178)
        Me.SixthGroupTextBox15.Name = "SixthGroupTextBox15"
        Me.SixthGroupTextBox15.Size = New System.Drawing.Size(100, 20)
        Me.SixthGroupTextBox15.TabIndex = 363
        '
        'label188
        '
        Me.label188.AutoSize = True
        Me.label188.Location = New System.Drawing.Point(856, 205)
        Me.label188.Name = "label188"
        Me.label188.Size = New System.Drawing.Size(45, 13)
        Me.label188.TabIndex = 364
        Me.label188.Text = "+16"
        '
        'SixthGroupTextBox16
        '
        Me.SixthGroupTextBox16.Location = New System.Drawing.Point(906, 202)
        Me.SixthGroupTextBox16.Name = "SixthGroupTextBox16"
        Me.SixthGroupTextBox16.Size = New System.Drawing.Size(100, 20)
        Me.SixthGroupTextBox16.TabIndex = 365
        '
        'label189
        '
        Me.label189.AutoSize = True
        Me.label189.Location = New System.Drawing.Point(856, 229)
        Me.label189.Name = "label189"
        Me.label189.Size = New System.Drawing.Size(45, 13)
        Me.label189.TabIndex = 366
        Me.label189.Text = "+20"
        '
        'SixthGroupTextBox20
        '
        Me.SixthGroupTextBox20.Location = New System.Drawing.Point(906, 226)
        Me.SixthGroupTextBox20.Name = "SixthGroupTextBox20"
        Me.SixthGroupTextBox20.Size = New System.Drawing.Size(100, 20)
        Me.SixthGroupTextBox20.TabIndex = 367
        '
        'label190
        '
        Me.label190.AutoSize = True
        Me.label190.Location = New System.Drawing.Point(856, 253)
        Me.label190.Name = "label190"
        Me.label190.Size = New System.Drawing.Size(45, 13)
        Me.label190.TabIndex = 368
        Me.label190.Text = "+24"
        '
        'SixthGroupTextBox24
        '
        Me.SixthGroupTextBox24.Location = New System.Drawing.Point(906, 250)
        Me.SixthGroupTextBox24.Name = "SixthGroupTextBox24"
        Me.SixthGroupTextBox24.Size = New System.Drawing.Size(100, 20)
        Me.SixthGroupTextBox24.TabIndex = 369
        '
        'label191
        '
        Me.label191.AutoSize = True
        Me.label191.Location = New System.Drawing.Point(856, 277)
        Me.label191.Name = "label191"
        Me.label191.Size = New System.Drawing.Size(45, 13)
        Me.label191.TabIndex = 370
        Me.label191.Text = "+36"
        '
        'SixthGroupTextBox36
        '
        Me.SixthGroupTextBox36.Location = New System.Drawing.Point(906, 274)
        Me.SixthGroupTextBox36.Name = "SixthGroupTextBox36"
        Me.SixthGroupTextBox36.Size = New System.Drawing.Size(100, 20)
        Me.SixthGroupTextBox36.TabIndex = 371
        '
        'label192
        '
        Me.label192.AutoSize = True
        Me.label192.Location = New System.Drawing.Point(856, 301)
        Me.label192.Name = "label192"
        Me.label192.Size = New System.Drawing.Size(45, 13)
        Me.label192.TabIndex = 372
        Me.label192.Text = "+40"
        '
        'SixthGroupTextBox40
        '
        Me.SixthGroupTextBox40.Location = New System.Drawing.Point(906, 298)
        Me.SixthGroupTextBox40.Name = "SixthGroupTextBox40"
        Me.SixthGroupTextBox40.Size = New System.Drawing.Size(100, 20)
        Me.SixthGroupTextBox40.TabIndex = 373
        '
        'label193
        '
        Me.label193.AutoSize = True
        Me.label193.Location = New System.Drawing.Point(856, 325)
        Me.label193.Name = "label193"
        Me.label193.Size = New System.Drawing.Size(45, 13)
        Me.label193.TabIndex = 374
        Me.label193.Text = "+52"
        '
        'SixthGroupTextBox52
        '
        Me.SixthGroupTextBox52.Location = New System.Drawing.Point(906, 322)
        Me.SixthGroupTextBox52.Name = "SixthGroupTextBox52"
        Me.SixthGroupTextBox52.Size = New System.Drawing.Size(100, 20)
        Me.SixthGroupTextBox52.TabIndex = 375
        '
        'button23
        '
        Me.button23.Location = New System.Drawing.Point(6, 504)
        Me.button23.Name = "button23"
        Me.button23.Size = New System.Drawing.Size(75, 23)
        Me.button23.TabIndex = 376
        Me.button23.Text = "Export"
        Me.button23.UseVisualStyleBackColor = True
        '
        'button24
        '
        Me.button24.Location = New System.Drawing.Point(86, 504)
        Me.button24.Name = "button24"
        Me.button24.Size = New System.Drawing.Size(75, 23)
        Me.button24.TabIndex = 377
        Me.button24.Text = "Import"
        Me.button24.UseVisualStyleBackColor = True
        '
        'InchesTextBox
        '
        Me.InchesTextBox.Location = New System.Drawing.Point(176, 504)
        Me.InchesTextBox.Name = "InchesTextBox"
        Me.InchesTextBox.Size = New System.Drawing.Size(80, 20)
        Me.InchesTextBox.TabIndex = 378
        '
        'MetersTextBox
        '
        Me.MetersTextBox.Location = New System.Drawing.Point(262, 504)
        Me.MetersTextBox.Name = "MetersTextBox"
        Me.MetersTextBox.Size = New System.Drawing.Size(80, 20)
        Me.MetersTextBox.TabIndex = 379
        '
        'DiameterTextBox
        '
        Me.DiameterTextBox.Location = New System.Drawing.Point(176, 530)
        Me.DiameterTextBox.Name = "DiameterTextBox"
        Me.DiameterTextBox.Size = New System.Drawing.Size(80, 20)
        Me.DiameterTextBox.TabIndex = 380
        '
        'RadiusTextBox
        '
        Me.RadiusTextBox.Location = New System.Drawing.Point(262, 530)
        Me.RadiusTextBox.Name = "RadiusTextBox"
        Me.RadiusTextBox.Size = New System.Drawing.Size(80, 20)
        Me.RadiusTextBox.TabIndex = 381
        '
        'PlainBox1
        '
        Me.PlainBox1.Location = New System.Drawing.Point(396, 504)
        Me.PlainBox1.Name = "PlainBox1"
        Me.PlainBox1.Size = New System.Drawing.Size(100, 20)
        Me.PlainBox1.TabIndex = 382
        Me.PlainBox1.Text = "0"
        '
        'PlainBox2
        '
        Me.PlainBox2.Location = New System.Drawing.Point(396, 530)
        Me.PlainBox2.Name = "PlainBox2"
        Me.PlainBox2.Size = New System.Drawing.Size(100, 20)
        Me.PlainBox2.TabIndex = 383
        Me.PlainBox2.Text = "0"
        '
        'PlainBox3
        '
        Me.PlainBox3.Location = New System.Drawing.Point(396, 556)
        Me.PlainBox3.Name = "PlainBox3"
        Me.PlainBox3.Size = New System.Drawing.Size(100, 20)
        Me.PlainBox3.TabIndex = 384
        Me.PlainBox3.Text = "0"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(516, 504)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 13)
        Me.Label1.TabIndex = 385
        Me.Label1.Text = "Label1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(516, 522)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 13)
        Me.Label2.TabIndex = 386
        Me.Label2.Text = "Label2"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(516, 540)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 13)
        Me.Label3.TabIndex = 387
        Me.Label3.Text = "Label3"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(516, 558)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(39, 13)
        Me.Label4.TabIndex = 388
        Me.Label4.Text = "Label4"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(516, 576)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(39, 13)
        Me.Label5.TabIndex = 389
        Me.Label5.Text = "Label5"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(516, 594)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(39, 13)
        Me.Label6.TabIndex = 390
        Me.Label6.Text = "Label6"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(516, 612)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(39, 13)
        Me.Label7.TabIndex = 391
        Me.Label7.Text = "Label7"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(516, 630)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(39, 13)
        Me.Label8.TabIndex = 392
        Me.Label8.Text = "Label8"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(516, 648)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(39, 13)
        Me.Label9.TabIndex = 393
        Me.Label9.Text = "Label9"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(516, 666)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(39, 13)
        Me.Label10.TabIndex = 394
        Me.Label10.Text = "Label10"
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1040, 740)
        Me.Controls.Add(Me.tabControl1)
        Me.Controls.Add(Me.toolStrip1)
        Me.Name = "Main"
        Me.Text = "Main"
        Me.toolStrip1.ResumeLayout(False)
        Me.toolStrip1.PerformLayout()
        Me.tabControl1.ResumeLayout(False)
        Me.tabPage1.ResumeLayout(False)
        Me.tabPage1.PerformLayout()
        Me.tabPage2.ResumeLayout(False)
        Me.tabPage2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
