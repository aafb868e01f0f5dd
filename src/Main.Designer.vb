Partial Class Main
    Inherits System.Windows.Forms.Form

#Region "Controls"
    Friend WithEvents Label1 As Label
    Friend WithEvents GetInputBox04 As TextBox
    Friend WithEvents GetInputBox01 As TextBox
    Friend WithEvents GetInputBox07 As TextBox
    Friend WithEvents GetInputBox08 As TextBox
    Friend WithEvents GetInputBox11 As TextBox
    Friend WithEvents GetInputBox12 As TextBox
    Friend WithEvents GetInputBox09 As TextBox
    Friend WithEvents GetInputBox10 As TextBox
    Friend WithEvents GetInputBox05 As TextBox
    Friend WithEvents GetInputBox06 As TextBox
    Friend WithEvents GetInputBox02 As TextBox
    Friend WithEvents GetInputBox03 As TextBox
    Friend WithEvents _label12 As Label
    Friend WithEvents _label11 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents _label13 As Label
    Friend WithEvents _label14 As Label
    Friend WithEvents _label15 As Label
    Friend WithEvents _label16 As Label
    Friend WithEvents _label17 As Label
    Friend WithEvents _label18 As Label
    Friend WithEvents _label19 As Label
    Friend WithEvents _label20 As Label
    Friend WithEvents _label21 As Label
    Friend WithEvents _label22 As Label
    Friend WithEvents _label23 As Label
    Friend WithEvents _label24 As Label
    Friend WithEvents GetInputBox27 As TextBox
    Friend WithEvents GetInputBox26 As TextBox
    Friend WithEvents GetInputBox30 As TextBox
    Friend WithEvents GetInputBox29 As TextBox
    Friend WithEvents GetInputBox34 As TextBox
    Friend WithEvents GetInputBox33 As TextBox
    Friend WithEvents GetInputBox36 As TextBox
    Friend WithEvents GetInputBox35 As TextBox
    Friend WithEvents GetInputBox32 As TextBox
    Friend WithEvents GetInputBox31 As TextBox
    Friend WithEvents GetInputBox25 As TextBox
    Friend WithEvents GetInputBox28 As TextBox
    Friend WithEvents GetInputBox52 As TextBox
    Friend WithEvents GetInputBox14 As TextBox
    Friend WithEvents GetInputBox18 As TextBox
    Friend WithEvents GetInputBox17 As TextBox
    Friend WithEvents GetInputBox22 As TextBox
    Friend WithEvents GetInputBox21 As TextBox
    Friend WithEvents GetInputBox50 As TextBox
    Friend WithEvents GetInputBox23 As TextBox
    Friend WithEvents GetInputBox20 As TextBox
    Friend WithEvents GetInputBox19 As TextBox
    Friend WithEvents GetInputBox53 As TextBox
    Friend WithEvents GetInputBox51 As TextBox
    Friend WithEvents GetInputBox39 As TextBox
    Friend WithEvents GetInputBox38 As TextBox
    Friend WithEvents GetInputBox42 As TextBox
    Friend WithEvents GetInputBox41 As TextBox
    Friend WithEvents GetInputBox032 As TextBox
    Friend WithEvents GetInputBox022 As TextBox
    Friend WithEvents GetInputBox052 As TextBox
    Friend WithEvents GetInputBox042 As TextBox
#End Region

    Friend WithEvents InputBox132 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox142 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox102 As System.Windows.Forms.TextBox
    Friend WithEvents KeyFilteredBox15 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox02 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox01 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox042 As System.Windows.Forms.TextBox
    Friend WithEvents KeyFilteredBox19 As System.Windows.Forms.TextBox
    Friend WithEvents KeyFilteredBox25 As System.Windows.Forms.TextBox
    Friend WithEvents KeyFilteredBox22 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox062 As System.Windows.Forms.TextBox
    Friend WithEvents KeyFilteredBox30 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox092 As System.Windows.Forms.TextBox
    Friend WithEvents KeyFilteredBox12 As System.Windows.Forms.TextBox
    Friend WithEvents KeyFilteredBox11 As System.Windows.Forms.TextBox
    Friend WithEvents KeyFilteredBox9 As System.Windows.Forms.TextBox
    Friend WithEvents KeyFilteredBox7 As System.Windows.Forms.TextBox
    Friend WithEvents KeyFilteredBox6 As System.Windows.Forms.TextBox
    Friend WithEvents KeyFilteredBox8 As System.Windows.Forms.TextBox
    Friend WithEvents KeyFilteredBox26 As System.Windows.Forms.TextBox
    Friend WithEvents KeyFilteredBox10 As System.Windows.Forms.TextBox
    Friend WithEvents KeyFilteredBox28 As System.Windows.Forms.TextBox
    Friend WithEvents KeyFilteredBox14 As System.Windows.Forms.TextBox
    Friend WithEvents KeyFilteredBox16 As System.Windows.Forms.TextBox
    Friend WithEvents KeyFilteredBox4 As System.Windows.Forms.TextBox
    Friend WithEvents KeyFilteredBox20 As System.Windows.Forms.TextBox
    Friend WithEvents KeyFilteredBox23 As System.Windows.Forms.TextBox
    Friend WithEvents KeyFilteredBox31 As System.Windows.Forms.TextBox
    Friend WithEvents KeyFilteredBox13 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox082 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox072 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox052 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox032 As System.Windows.Forms.TextBox
    Friend WithEvents KeyFilteredBox3 As System.Windows.Forms.TextBox
    Friend WithEvents KeyFilteredBox2 As System.Windows.Forms.TextBox
    Friend WithEvents KeyFilteredBox24 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox152 As System.Windows.Forms.TextBox
    Friend WithEvents KeyFilteredBox27 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox112 As System.Windows.Forms.TextBox
    Friend WithEvents KeyFilteredBox17 As System.Windows.Forms.TextBox
    Friend WithEvents KeyFilteredBox5 As System.Windows.Forms.TextBox
    Friend WithEvents KeyFilteredBox18 As System.Windows.Forms.TextBox
    Friend WithEvents KeyFilteredBox21 As System.Windows.Forms.TextBox
    Friend WithEvents KeyFilteredBox29 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox122 As System.Windows.Forms.TextBox
    Friend WithEvents ChangeWatchedBox1 As System.Windows.Forms.TextBox
    Friend WithEvents PlainBox4 As System.Windows.Forms.TextBox
    Friend WithEvents ChangeWatchedBox2 As System.Windows.Forms.TextBox
    Friend WithEvents PlainBox5 As System.Windows.Forms.TextBox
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
        Me._label11 = New System.Windows.Forms.Label()
        Me.button1 = New System.Windows.Forms.Button()
        Me.button2 = New System.Windows.Forms.Button()
        Me._label12 = New System.Windows.Forms.Label()
        Me.GetComboBox01 = New System.Windows.Forms.ComboBox()
        Me._label13 = New System.Windows.Forms.Label()
        Me.GetComboBox05 = New System.Windows.Forms.ComboBox()
        Me._label14 = New System.Windows.Forms.Label()
        Me.GetComboBox06 = New System.Windows.Forms.ComboBox()
        Me._label15 = New System.Windows.Forms.Label()
        Me.GetComboBox04 = New System.Windows.Forms.ComboBox()
        Me._label16 = New System.Windows.Forms.Label()
        Me.GetInputBox302 = New System.Windows.Forms.TextBox()
        Me._label17 = New System.Windows.Forms.Label()
        Me.GetComboBox02 = New System.Windows.Forms.ComboBox()
        Me._label18 = New System.Windows.Forms.Label()
        Me.GetComboBox03 = New System.Windows.Forms.ComboBox()
        Me._label19 = New System.Windows.Forms.Label()
        Me.GetInputBox352 = New System.Windows.Forms.TextBox()
        Me._label20 = New System.Windows.Forms.Label()
        Me.GetInputBox342 = New System.Windows.Forms.TextBox()
        Me._label21 = New System.Windows.Forms.Label()
        Me.GetInputBox312 = New System.Windows.Forms.TextBox()
        Me._label22 = New System.Windows.Forms.Label()
        Me.GetInputBox332 = New System.Windows.Forms.TextBox()
        Me._label23 = New System.Windows.Forms.Label()
        Me.GetInputBox372 = New System.Windows.Forms.TextBox()
        Me._label24 = New System.Windows.Forms.Label()
        Me.GetInputBox322 = New System.Windows.Forms.TextBox()
        Me.label25 = New System.Windows.Forms.Label()
        Me.GetInputBox402 = New System.Windows.Forms.TextBox()
        Me.label26 = New System.Windows.Forms.Label()
        Me.GetInputBox392 = New System.Windows.Forms.TextBox()
        Me.label27 = New System.Windows.Forms.Label()
        Me.GetInputBox382 = New System.Windows.Forms.TextBox()
        Me.label28 = New System.Windows.Forms.Label()
        Me.GetInputBox362 = New System.Windows.Forms.TextBox()
        Me.label29 = New System.Windows.Forms.Label()
        Me.InputBox17 = New System.Windows.Forms.TextBox()
        Me.label30 = New System.Windows.Forms.Label()
        Me.button3 = New System.Windows.Forms.Button()
        Me.button4 = New System.Windows.Forms.Button()
        Me.label31 = New System.Windows.Forms.Label()
        Me.GetComboBox10 = New System.Windows.Forms.ComboBox()
        Me.label32 = New System.Windows.Forms.Label()
        Me.GetComboBox07 = New System.Windows.Forms.ComboBox()
        Me.label33 = New System.Windows.Forms.Label()
        Me.GetComboBox08 = New System.Windows.Forms.ComboBox()
        Me.label34 = New System.Windows.Forms.Label()
        Me.GetComboBox09 = New System.Windows.Forms.ComboBox()
        Me.label35 = New System.Windows.Forms.Label()
        Me.InputBox03 = New System.Windows.Forms.TextBox()
        Me.label36 = New System.Windows.Forms.Label()
        Me.ComboBox02 = New System.Windows.Forms.ComboBox()
        Me.label37 = New System.Windows.Forms.Label()
        Me.ComboBox01 = New System.Windows.Forms.ComboBox()
        Me.label38 = New System.Windows.Forms.Label()
        Me.GetInputBox47 = New System.Windows.Forms.TextBox()
        Me.label39 = New System.Windows.Forms.Label()
        Me.GetInputBox46 = New System.Windows.Forms.TextBox()
        Me.label40 = New System.Windows.Forms.Label()
        Me.InputBox022 = New System.Windows.Forms.TextBox()
        Me.label41 = New System.Windows.Forms.Label()
        Me.GetInputBox48 = New System.Windows.Forms.TextBox()
        Me.label42 = New System.Windows.Forms.Label()
        Me.GetInputBox45 = New System.Windows.Forms.TextBox()
        Me.label43 = New System.Windows.Forms.Label()
        Me.GetInputBox49 = New System.Windows.Forms.TextBox()
        Me.label44 = New System.Windows.Forms.Label()
        Me.GetInputBox412 = New System.Windows.Forms.TextBox()
        Me.label45 = New System.Windows.Forms.Label()
        Me.GetInputBox432 = New System.Windows.Forms.TextBox()
        Me.label46 = New System.Windows.Forms.Label()
        Me.GetInputBox422 = New System.Windows.Forms.TextBox()
        Me.label47 = New System.Windows.Forms.Label()
        Me.GetInputBox442 = New System.Windows.Forms.TextBox()
        Me.label48 = New System.Windows.Forms.Label()
        Me.InputBox16 = New System.Windows.Forms.TextBox()
        Me.label49 = New System.Windows.Forms.Label()
        Me.button5 = New System.Windows.Forms.Button()
        Me.button6 = New System.Windows.Forms.Button()
        Me.label50 = New System.Windows.Forms.Label()
        Me.ComboBox09 = New System.Windows.Forms.ComboBox()
        Me.label51 = New System.Windows.Forms.Label()
        Me.ComboBox04 = New System.Windows.Forms.ComboBox()
        Me.label52 = New System.Windows.Forms.Label()
        Me.GetComboBox11 = New System.Windows.Forms.ComboBox()
        Me.label53 = New System.Windows.Forms.Label()
        Me.ComboBox06 = New System.Windows.Forms.ComboBox()
        Me.label54 = New System.Windows.Forms.Label()
        Me.InputBox14 = New System.Windows.Forms.TextBox()
        Me.label55 = New System.Windows.Forms.Label()
        Me.ComboBox08 = New System.Windows.Forms.ComboBox()
        Me.label56 = New System.Windows.Forms.Label()
        Me.ComboBox07 = New System.Windows.Forms.ComboBox()
        Me.label57 = New System.Windows.Forms.Label()
        Me.InputBox10 = New System.Windows.Forms.TextBox()
        Me.label58 = New System.Windows.Forms.Label()
        Me.InputBox09 = New System.Windows.Forms.TextBox()
        Me.label59 = New System.Windows.Forms.Label()
        Me.InputBox13 = New System.Windows.Forms.TextBox()
        Me.label60 = New System.Windows.Forms.Label()
        Me.InputBox11 = New System.Windows.Forms.TextBox()
        Me.label61 = New System.Windows.Forms.Label()
        Me.InputBox08 = New System.Windows.Forms.TextBox()
        Me.label62 = New System.Windows.Forms.Label()
        Me.InputBox12 = New System.Windows.Forms.TextBox()
        Me.label63 = New System.Windows.Forms.Label()
        Me.InputBox06 = New System.Windows.Forms.TextBox()
        Me.label64 = New System.Windows.Forms.Label()
        Me.InputBox05 = New System.Windows.Forms.TextBox()
        Me.label65 = New System.Windows.Forms.Label()
        Me.InputBox04 = New System.Windows.Forms.TextBox()
        Me.label66 = New System.Windows.Forms.Label()
        Me.InputBox07 = New System.Windows.Forms.TextBox()
        Me.label67 = New System.Windows.Forms.Label()
        Me.InputBox15 = New System.Windows.Forms.TextBox()
        Me.label68 = New System.Windows.Forms.Label()
        Me.button7 = New System.Windows.Forms.Button()
        Me.label69 = New System.Windows.Forms.Label()
        Me.InputBox132 = New System.Windows.Forms.TextBox()
        Me.label70 = New System.Windows.Forms.Label()
        Me.InputBox142 = New System.Windows.Forms.TextBox()
        Me.label71 = New System.Windows.Forms.Label()
        Me.InputBox102 = New System.Windows.Forms.TextBox()
        Me.label72 = New System.Windows.Forms.Label()
        Me.KeyFilteredBox15 = New System.Windows.Forms.TextBox()
        Me.label73 = New System.Windows.Forms.Label()
        Me.InputBox02 = New System.Windows.Forms.TextBox()
        Me.label74 = New System.Windows.Forms.Label()
        Me.InputBox01 = New System.Windows.Forms.TextBox()
        Me.label75 = New System.Windows.Forms.Label()
        Me.InputBox042 = New System.Windows.Forms.TextBox()
        Me.label76 = New System.Windows.Forms.Label()
        Me.KeyFilteredBox19 = New System.Windows.Forms.TextBox()
        Me.label77 = New System.Windows.Forms.Label()
        Me.KeyFilteredBox25 = New System.Windows.Forms.TextBox()
        Me.label78 = New System.Windows.Forms.Label()
        Me.KeyFilteredBox22 = New System.Windows.Forms.TextBox()
        Me.label79 = New System.Windows.Forms.Label()
        Me.InputBox062 = New System.Windows.Forms.TextBox()
        Me.label80 = New System.Windows.Forms.Label()
        Me.KeyFilteredBox30 = New System.Windows.Forms.TextBox()
        Me.label81 = New System.Windows.Forms.Label()
        Me.InputBox092 = New System.Windows.Forms.TextBox()
        Me.label82 = New System.Windows.Forms.Label()
        Me.button8 = New System.Windows.Forms.Button()
        Me.label83 = New System.Windows.Forms.Label()
        Me.KeyFilteredBox12 = New System.Windows.Forms.TextBox()
        Me.label84 = New System.Windows.Forms.Label()
        Me.KeyFilteredBox11 = New System.Windows.Forms.TextBox()
        Me.label85 = New System.Windows.Forms.Label()
        Me.KeyFilteredBox9 = New System.Windows.Forms.TextBox()
        Me.label86 = New System.Windows.Forms.Label()
        Me.KeyFilteredBox7 = New System.Windows.Forms.TextBox()
        Me.label87 = New System.Windows.Forms.Label()
        Me.KeyFilteredBox6 = New System.Windows.Forms.TextBox()
        Me.label88 = New System.Windows.Forms.Label()
        Me.KeyFilteredBox8 = New System.Windows.Forms.TextBox()
        Me.label89 = New System.Windows.Forms.Label()
        Me.KeyFilteredBox26 = New System.Windows.Forms.TextBox()
        Me.label90 = New System.Windows.Forms.Label()
        Me.KeyFilteredBox10 = New System.Windows.Forms.TextBox()
        Me.label91 = New System.Windows.Forms.Label()
        Me.KeyFilteredBox28 = New System.Windows.Forms.TextBox()
        Me.label92 = New System.Windows.Forms.Label()
        Me.KeyFilteredBox14 = New System.Windows.Forms.TextBox()
        Me.label93 = New System.Windows.Forms.Label()
        Me.KeyFilteredBox16 = New System.Windows.Forms.TextBox()
        Me.label94 = New System.Windows.Forms.Label()
        Me.KeyFilteredBox4 = New System.Windows.Forms.TextBox()
        Me.label95 = New System.Windows.Forms.Label()
        Me.KeyFilteredBox20 = New System.Windows.Forms.TextBox()
        Me.label96 = New System.Windows.Forms.Label()
        Me.KeyFilteredBox23 = New System.Windows.Forms.TextBox()
        Me.label97 = New System.Windows.Forms.Label()
        Me.KeyFilteredBox31 = New System.Windows.Forms.TextBox()
        Me.label98 = New System.Windows.Forms.Label()
        Me.KeyFilteredBox13 = New System.Windows.Forms.TextBox()
        Me.label99 = New System.Windows.Forms.Label()
        Me.button9 = New System.Windows.Forms.Button()
        Me.button10 = New System.Windows.Forms.Button()
        Me.label100 = New System.Windows.Forms.Label()
        Me.InputBox082 = New System.Windows.Forms.TextBox()
        Me.label101 = New System.Windows.Forms.Label()
        Me.InputBox072 = New System.Windows.Forms.TextBox()
        Me.label102 = New System.Windows.Forms.Label()
        Me.InputBox052 = New System.Windows.Forms.TextBox()
        Me.label103 = New System.Windows.Forms.Label()
        Me.InputBox032 = New System.Windows.Forms.TextBox()
        Me.label104 = New System.Windows.Forms.Label()
        Me.KeyFilteredBox3 = New System.Windows.Forms.TextBox()
        Me.label105 = New System.Windows.Forms.Label()
        Me.KeyFilteredBox2 = New System.Windows.Forms.TextBox()
        Me.label106 = New System.Windows.Forms.Label()
        Me.KeyFilteredBox24 = New System.Windows.Forms.TextBox()
        Me.label107 = New System.Windows.Forms.Label()
        Me.InputBox152 = New System.Windows.Forms.TextBox()
        Me.label108 = New System.Windows.Forms.Label()
        Me.KeyFilteredBox27 = New System.Windows.Forms.TextBox()
        Me.label109 = New System.Windows.Forms.Label()
        Me.InputBox112 = New System.Windows.Forms.TextBox()
        Me.label110 = New System.Windows.Forms.Label()
        Me.KeyFilteredBox17 = New System.Windows.Forms.TextBox()
        Me.label111 = New System.Windows.Forms.Label()
        Me.KeyFilteredBox5 = New System.Windows.Forms.TextBox()
        Me.label112 = New System.Windows.Forms.Label()
        Me.KeyFilteredBox18 = New System.Windows.Forms.TextBox()
        Me.label113 = New System.Windows.Forms.Label()
        Me.KeyFilteredBox21 = New System.Windows.Forms.TextBox()
        Me.label114 = New System.Windows.Forms.Label()
        Me.KeyFilteredBox29 = New System.Windows.Forms.TextBox()
        Me.label115 = New System.Windows.Forms.Label()
        Me.InputBox122 = New System.Windows.Forms.TextBox()
        Me.label116 = New System.Windows.Forms.Label()
        Me.button11 = New System.Windows.Forms.Button()
        Me.button12 = New System.Windows.Forms.Button()
        Me.label117 = New System.Windows.Forms.Label()
        Me.GetInputBox03 = New System.Windows.Forms.TextBox()
        Me.label118 = New System.Windows.Forms.Label()
        Me.GetInputBox02 = New System.Windows.Forms.TextBox()
        Me.label119 = New System.Windows.Forms.Label()
        Me.GetInputBox06 = New System.Windows.Forms.TextBox()
        Me.label120 = New System.Windows.Forms.Label()
        Me.GetInputBox05 = New System.Windows.Forms.TextBox()
        Me.label121 = New System.Windows.Forms.Label()
        Me.GetInputBox10 = New System.Windows.Forms.TextBox()
        Me.label122 = New System.Windows.Forms.Label()
        Me.GetInputBox09 = New System.Windows.Forms.TextBox()
        Me.label123 = New System.Windows.Forms.Label()
        Me.GetInputBox12 = New System.Windows.Forms.TextBox()
        Me.label124 = New System.Windows.Forms.Label()
        Me.GetInputBox11 = New System.Windows.Forms.TextBox()
        Me.label125 = New System.Windows.Forms.Label()
        Me.GetInputBox08 = New System.Windows.Forms.TextBox()
        Me.label126 = New System.Windows.Forms.Label()
        Me.GetInputBox07 = New System.Windows.Forms.TextBox()
        Me.label127 = New System.Windows.Forms.Label()
        Me.GetInputBox01 = New System.Windows.Forms.TextBox()
        Me.label128 = New System.Windows.Forms.Label()
        Me.GetInputBox04 = New System.Windows.Forms.TextBox()
        Me.label129 = New System.Windows.Forms.Label()
        Me.button13 = New System.Windows.Forms.Button()
        Me.button14 = New System.Windows.Forms.Button()
        Me.label130 = New System.Windows.Forms.Label()
        Me.GetInputBox202 = New System.Windows.Forms.TextBox()
        Me.label131 = New System.Windows.Forms.Label()
        Me.GetInputBox192 = New System.Windows.Forms.TextBox()
        Me.label132 = New System.Windows.Forms.Label()
        Me.GetInputBox232 = New System.Windows.Forms.TextBox()
        Me.label133 = New System.Windows.Forms.Label()
        Me.GetInputBox222 = New System.Windows.Forms.TextBox()
        Me.label134 = New System.Windows.Forms.Label()
        Me.GetInputBox272 = New System.Windows.Forms.TextBox()
        Me.label135 = New System.Windows.Forms.Label()
        Me.GetInputBox262 = New System.Windows.Forms.TextBox()
        Me.label136 = New System.Windows.Forms.Label()
        Me.GetInputBox292 = New System.Windows.Forms.TextBox()
        Me.label137 = New System.Windows.Forms.Label()
        Me.GetInputBox282 = New System.Windows.Forms.TextBox()
        Me.label138 = New System.Windows.Forms.Label()
        Me.GetInputBox252 = New System.Windows.Forms.TextBox()
        Me.label139 = New System.Windows.Forms.Label()
        Me.GetInputBox24 = New System.Windows.Forms.TextBox()
        Me.label140 = New System.Windows.Forms.Label()
        Me.GetInputBox182 = New System.Windows.Forms.TextBox()
        Me.label141 = New System.Windows.Forms.Label()
        Me.GetInputBox212 = New System.Windows.Forms.TextBox()
        Me.label142 = New System.Windows.Forms.Label()
        Me.button15 = New System.Windows.Forms.Button()
        Me.button16 = New System.Windows.Forms.Button()
        Me.label143 = New System.Windows.Forms.Label()
        Me.GetInputBox082 = New System.Windows.Forms.TextBox()
        Me.label144 = New System.Windows.Forms.Label()
        Me.GetInputBox072 = New System.Windows.Forms.TextBox()
        Me.label145 = New System.Windows.Forms.Label()
        Me.GetInputBox112 = New System.Windows.Forms.TextBox()
        Me.label146 = New System.Windows.Forms.Label()
        Me.GetInputBox102 = New System.Windows.Forms.TextBox()
        Me.label147 = New System.Windows.Forms.Label()
        Me.GetInputBox15 = New System.Windows.Forms.TextBox()
        Me.label148 = New System.Windows.Forms.Label()
        Me.GetInputBox142 = New System.Windows.Forms.TextBox()
        Me.label149 = New System.Windows.Forms.Label()
        Me.GetInputBox172 = New System.Windows.Forms.TextBox()
        Me.label150 = New System.Windows.Forms.Label()
        Me.GetInputBox16 = New System.Windows.Forms.TextBox()
        Me.label151 = New System.Windows.Forms.Label()
        Me.GetInputBox13 = New System.Windows.Forms.TextBox()
        Me.label152 = New System.Windows.Forms.Label()
        Me.GetInputBox122 = New System.Windows.Forms.TextBox()
        Me.label153 = New System.Windows.Forms.Label()
        Me.GetInputBox062 = New System.Windows.Forms.TextBox()
        Me.label154 = New System.Windows.Forms.Label()
        Me.GetInputBox092 = New System.Windows.Forms.TextBox()
        Me.label155 = New System.Windows.Forms.Label()
        Me.button17 = New System.Windows.Forms.Button()
        Me.button18 = New System.Windows.Forms.Button()
        Me.label156 = New System.Windows.Forms.Label()
        Me.GetInputBox39 = New System.Windows.Forms.TextBox()
        Me.label157 = New System.Windows.Forms.Label()
        Me.GetInputBox38 = New System.Windows.Forms.TextBox()
        Me.label158 = New System.Windows.Forms.Label()
        Me.GetInputBox42 = New System.Windows.Forms.TextBox()
        Me.label159 = New System.Windows.Forms.Label()
        Me.GetInputBox41 = New System.Windows.Forms.TextBox()
        Me.label160 = New System.Windows.Forms.Label()
        Me.GetInputBox032 = New System.Windows.Forms.TextBox()
        Me.label161 = New System.Windows.Forms.Label()
        Me.GetInputBox022 = New System.Windows.Forms.TextBox()
        Me.label162 = New System.Windows.Forms.Label()
        Me.GetInputBox052 = New System.Windows.Forms.TextBox()
        Me.label163 = New System.Windows.Forms.Label()
        Me.GetInputBox042 = New System.Windows.Forms.TextBox()
        Me.label164 = New System.Windows.Forms.Label()
        Me.GetInputBox44 = New System.Windows.Forms.TextBox()
        Me.label165 = New System.Windows.Forms.Label()
        Me.GetInputBox43 = New System.Windows.Forms.TextBox()
        Me.label166 = New System.Windows.Forms.Label()
        Me.GetInputBox37 = New System.Windows.Forms.TextBox()
        Me.label167 = New System.Windows.Forms.Label()
        Me.GetInputBox40 = New System.Windows.Forms.TextBox()
        Me.label168 = New System.Windows.Forms.Label()
        Me.button19 = New System.Windows.Forms.Button()
        Me.button20 = New System.Windows.Forms.Button()
        Me.label169 = New System.Windows.Forms.Label()
        Me.GetInputBox52 = New System.Windows.Forms.TextBox()
        Me.label170 = New System.Windows.Forms.Label()
        Me.GetInputBox14 = New System.Windows.Forms.TextBox()
        Me.label171 = New System.Windows.Forms.Label()
        Me.GetInputBox18 = New System.Windows.Forms.TextBox()
        Me.label172 = New System.Windows.Forms.Label()
        Me.GetInputBox17 = New System.Windows.Forms.TextBox()
        Me.label173 = New System.Windows.Forms.Label()
        Me.GetInputBox22 = New System.Windows.Forms.TextBox()
        Me.label174 = New System.Windows.Forms.Label()
        Me.GetInputBox21 = New System.Windows.Forms.TextBox()
        Me.label175 = New System.Windows.Forms.Label()
        Me.GetInputBox50 = New System.Windows.Forms.TextBox()
        Me.label176 = New System.Windows.Forms.Label()
        Me.GetInputBox23 = New System.Windows.Forms.TextBox()
        Me.label177 = New System.Windows.Forms.Label()
        Me.GetInputBox20 = New System.Windows.Forms.TextBox()
        Me.label178 = New System.Windows.Forms.Label()
        Me.GetInputBox19 = New System.Windows.Forms.TextBox()
        Me.label179 = New System.Windows.Forms.Label()
        Me.GetInputBox53 = New System.Windows.Forms.TextBox()
        Me.label180 = New System.Windows.Forms.Label()
        Me.GetInputBox51 = New System.Windows.Forms.TextBox()
        Me.label181 = New System.Windows.Forms.Label()
        Me.button21 = New System.Windows.Forms.Button()
        Me.button22 = New System.Windows.Forms.Button()
        Me.label182 = New System.Windows.Forms.Label()
        Me.GetInputBox27 = New System.Windows.Forms.TextBox()
        Me.label183 = New System.Windows.Forms.Label()
        Me.GetInputBox26 = New System.Windows.Forms.TextBox()
        Me.label184 = New System.Windows.Forms.Label()
        Me.GetInputBox30 = New System.Windows.Forms.TextBox()
        Me.label185 = New System.Windows.Forms.Label()
        Me.GetInputBox29 = New System.Windows.Forms.TextBox()
        Me.label186 = New System.Windows.Forms.Label()
        Me.GetInputBox34 = New System.Windows.Forms.TextBox()
        Me.label187 = New System.Windows.Forms.Label()
        Me.GetInputBox33 = New System.Windows.Forms.TextBox()
        Me.label188 = New System.Windows.Forms.Label()
        Me.GetInputBox36 = New System.Windows.Forms.TextBox()
        Me.label189 = New System.Windows.Forms.Label()
        Me.GetInputBox35 = New System.Windows.Forms.TextBox()
        Me.label190 = New System.Windows.Forms.Label()
        Me.GetInputBox32 = New System.Windows.Forms.TextBox()
        Me.label191 = New System.Windows.Forms.Label()
        Me.GetInputBox31 = New System.Windows.Forms.TextBox()
        Me.label192 = New System.Windows.Forms.Label()
        Me.GetInputBox25 = New System.Windows.Forms.TextBox()
        Me.label193 = New System.Windows.Forms.Label()
        Me.GetInputBox28 = New System.Windows.Forms.TextBox()
        Me.button23 = New System.Windows.Forms.Button()
        Me.button24 = New System.Windows.Forms.Button()
        Me.ChangeWatchedBox1 = New System.Windows.Forms.TextBox()
        Me.PlainBox4 = New System.Windows.Forms.TextBox()
        Me.ChangeWatchedBox2 = New System.Windows.Forms.TextBox()
        Me.PlainBox5 = New System.Windows.Forms.TextBox()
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
        Me.tabPage1.Controls.Add(Me._label11)
        Me.tabPage1.Controls.Add(Me.button1)
        Me.tabPage1.Controls.Add(Me.button2)
        Me.tabPage1.Controls.Add(Me._label12)
        Me.tabPage1.Controls.Add(Me.GetComboBox01)
        Me.tabPage1.Controls.Add(Me._label13)
        Me.tabPage1.Controls.Add(Me.GetComboBox05)
        Me.tabPage1.Controls.Add(Me._label14)
        Me.tabPage1.Controls.Add(Me.GetComboBox06)
        Me.tabPage1.Controls.Add(Me._label15)
        Me.tabPage1.Controls.Add(Me.GetComboBox04)
        Me.tabPage1.Controls.Add(Me._label16)
        Me.tabPage1.Controls.Add(Me.GetInputBox302)
        Me.tabPage1.Controls.Add(Me._label17)
        Me.tabPage1.Controls.Add(Me.GetComboBox02)
        Me.tabPage1.Controls.Add(Me._label18)
        Me.tabPage1.Controls.Add(Me.GetComboBox03)
        Me.tabPage1.Controls.Add(Me._label19)
        Me.tabPage1.Controls.Add(Me.GetInputBox352)
        Me.tabPage1.Controls.Add(Me._label20)
        Me.tabPage1.Controls.Add(Me.GetInputBox342)
        Me.tabPage1.Controls.Add(Me._label21)
        Me.tabPage1.Controls.Add(Me.GetInputBox312)
        Me.tabPage1.Controls.Add(Me._label22)
        Me.tabPage1.Controls.Add(Me.GetInputBox332)
        Me.tabPage1.Controls.Add(Me._label23)
        Me.tabPage1.Controls.Add(Me.GetInputBox372)
        Me.tabPage1.Controls.Add(Me._label24)
        Me.tabPage1.Controls.Add(Me.GetInputBox322)
        Me.tabPage1.Controls.Add(Me.label25)
        Me.tabPage1.Controls.Add(Me.GetInputBox402)
        Me.tabPage1.Controls.Add(Me.label26)
        Me.tabPage1.Controls.Add(Me.GetInputBox392)
        Me.tabPage1.Controls.Add(Me.label27)
        Me.tabPage1.Controls.Add(Me.GetInputBox382)
        Me.tabPage1.Controls.Add(Me.label28)
        Me.tabPage1.Controls.Add(Me.GetInputBox362)
        Me.tabPage1.Controls.Add(Me.label29)
        Me.tabPage1.Controls.Add(Me.InputBox17)
        Me.tabPage1.Controls.Add(Me.label30)
        Me.tabPage1.Controls.Add(Me.button3)
        Me.tabPage1.Controls.Add(Me.button4)
        Me.tabPage1.Controls.Add(Me.label31)
        Me.tabPage1.Controls.Add(Me.GetComboBox10)
        Me.tabPage1.Controls.Add(Me.label32)
        Me.tabPage1.Controls.Add(Me.GetComboBox07)
        Me.tabPage1.Controls.Add(Me.label33)
        Me.tabPage1.Controls.Add(Me.GetComboBox08)
        Me.tabPage1.Controls.Add(Me.label34)
        Me.tabPage1.Controls.Add(Me.GetComboBox09)
        Me.tabPage1.Controls.Add(Me.label35)
        Me.tabPage1.Controls.Add(Me.InputBox03)
        Me.tabPage1.Controls.Add(Me.label36)
        Me.tabPage1.Controls.Add(Me.ComboBox02)
        Me.tabPage1.Controls.Add(Me.label37)
        Me.tabPage1.Controls.Add(Me.ComboBox01)
        Me.tabPage1.Controls.Add(Me.label38)
        Me.tabPage1.Controls.Add(Me.GetInputBox47)
        Me.tabPage1.Controls.Add(Me.label39)
        Me.tabPage1.Controls.Add(Me.GetInputBox46)
        Me.tabPage1.Controls.Add(Me.label40)
        Me.tabPage1.Controls.Add(Me.InputBox022)
        Me.tabPage1.Controls.Add(Me.label41)
        Me.tabPage1.Controls.Add(Me.GetInputBox48)
        Me.tabPage1.Controls.Add(Me.label42)
        Me.tabPage1.Controls.Add(Me.GetInputBox45)
        Me.tabPage1.Controls.Add(Me.label43)
        Me.tabPage1.Controls.Add(Me.GetInputBox49)
        Me.tabPage1.Controls.Add(Me.label44)
        Me.tabPage1.Controls.Add(Me.GetInputBox412)
        Me.tabPage1.Controls.Add(Me.label45)
        Me.tabPage1.Controls.Add(Me.GetInputBox432)
        Me.tabPage1.Controls.Add(Me.label46)
        Me.tabPage1.Controls.Add(Me.GetInputBox422)
        Me.tabPage1.Controls.Add(Me.label47)
        Me.tabPage1.Controls.Add(Me.GetInputBox442)
        Me.tabPage1.Controls.Add(Me.label48)
        Me.tabPage1.Controls.Add(Me.InputBox16)
        Me.tabPage1.Controls.Add(Me.label49)
        Me.tabPage1.Controls.Add(Me.button5)
        Me.tabPage1.Controls.Add(Me.button6)
        Me.tabPage1.Controls.Add(Me.label50)
        Me.tabPage1.Controls.Add(Me.ComboBox09)
        Me.tabPage1.Controls.Add(Me.label51)
        Me.tabPage1.Controls.Add(Me.ComboBox04)
        Me.tabPage1.Controls.Add(Me.label52)
        Me.tabPage1.Controls.Add(Me.GetComboBox11)
        Me.tabPage1.Controls.Add(Me.label53)
        Me.tabPage1.Controls.Add(Me.ComboBox06)
        Me.tabPage1.Controls.Add(Me.label54)
        Me.tabPage1.Controls.Add(Me.InputBox14)
        Me.tabPage1.Controls.Add(Me.label55)
        Me.tabPage1.Controls.Add(Me.ComboBox08)
        Me.tabPage1.Controls.Add(Me.label56)
        Me.tabPage1.Controls.Add(Me.ComboBox07)
        Me.tabPage1.Controls.Add(Me.label57)
        Me.tabPage1.Controls.Add(Me.InputBox10)
        Me.tabPage1.Controls.Add(Me.label58)
        Me.tabPage1.Controls.Add(Me.InputBox09)
        Me.tabPage1.Controls.Add(Me.label59)
        Me.tabPage1.Controls.Add(Me.InputBox13)
        Me.tabPage1.Controls.Add(Me.label60)
        Me.tabPage1.Controls.Add(Me.InputBox11)
        Me.tabPage1.Controls.Add(Me.label61)
        Me.tabPage1.Controls.Add(Me.InputBox08)
        Me.tabPage1.Controls.Add(Me.label62)
        Me.tabPage1.Controls.Add(Me.InputBox12)
        Me.tabPage1.Controls.Add(Me.label63)
        Me.tabPage1.Controls.Add(Me.InputBox06)
        Me.tabPage1.Controls.Add(Me.label64)
        Me.tabPage1.Controls.Add(Me.InputBox05)
        Me.tabPage1.Controls.Add(Me.label65)
        Me.tabPage1.Controls.Add(Me.InputBox04)
        Me.tabPage1.Controls.Add(Me.label66)
        Me.tabPage1.Controls.Add(Me.InputBox07)
        Me.tabPage1.Controls.Add(Me.label67)
        Me.tabPage1.Controls.Add(Me.InputBox15)
        Me.tabPage1.Controls.Add(Me.label68)
        Me.tabPage1.Controls.Add(Me.button7)
        Me.tabPage1.Controls.Add(Me.label69)
        Me.tabPage1.Controls.Add(Me.InputBox132)
        Me.tabPage1.Controls.Add(Me.label70)
        Me.tabPage1.Controls.Add(Me.InputBox142)
        Me.tabPage1.Controls.Add(Me.label71)
        Me.tabPage1.Controls.Add(Me.InputBox102)
        Me.tabPage1.Controls.Add(Me.label72)
        Me.tabPage1.Controls.Add(Me.KeyFilteredBox15)
        Me.tabPage1.Controls.Add(Me.label73)
        Me.tabPage1.Controls.Add(Me.InputBox02)
        Me.tabPage1.Controls.Add(Me.label74)
        Me.tabPage1.Controls.Add(Me.InputBox01)
        Me.tabPage1.Controls.Add(Me.label75)
        Me.tabPage1.Controls.Add(Me.InputBox042)
        Me.tabPage1.Controls.Add(Me.label76)
        Me.tabPage1.Controls.Add(Me.KeyFilteredBox19)
        Me.tabPage1.Controls.Add(Me.label77)
        Me.tabPage1.Controls.Add(Me.KeyFilteredBox25)
        Me.tabPage1.Controls.Add(Me.label78)
        Me.tabPage1.Controls.Add(Me.KeyFilteredBox22)
        Me.tabPage1.Controls.Add(Me.label79)
        Me.tabPage1.Controls.Add(Me.InputBox062)
        Me.tabPage1.Controls.Add(Me.label80)
        Me.tabPage1.Controls.Add(Me.KeyFilteredBox30)
        Me.tabPage1.Controls.Add(Me.label81)
        Me.tabPage1.Controls.Add(Me.InputBox092)
        Me.tabPage1.Controls.Add(Me.label82)
        Me.tabPage1.Controls.Add(Me.button8)
        Me.tabPage1.Controls.Add(Me.label83)
        Me.tabPage1.Controls.Add(Me.KeyFilteredBox12)
        Me.tabPage1.Controls.Add(Me.label84)
        Me.tabPage1.Controls.Add(Me.KeyFilteredBox11)
        Me.tabPage1.Controls.Add(Me.label85)
        Me.tabPage1.Controls.Add(Me.KeyFilteredBox9)
        Me.tabPage1.Controls.Add(Me.label86)
        Me.tabPage1.Controls.Add(Me.KeyFilteredBox7)
        Me.tabPage1.Controls.Add(Me.label87)
        Me.tabPage1.Controls.Add(Me.KeyFilteredBox6)
        Me.tabPage1.Controls.Add(Me.label88)
        Me.tabPage1.Controls.Add(Me.KeyFilteredBox8)
        Me.tabPage1.Controls.Add(Me.label89)
        Me.tabPage1.Controls.Add(Me.KeyFilteredBox26)
        Me.tabPage1.Controls.Add(Me.label90)
        Me.tabPage1.Controls.Add(Me.KeyFilteredBox10)
        Me.tabPage1.Controls.Add(Me.label91)
        Me.tabPage1.Controls.Add(Me.KeyFilteredBox28)
        Me.tabPage1.Controls.Add(Me.label92)
        Me.tabPage1.Controls.Add(Me.KeyFilteredBox14)
        Me.tabPage1.Controls.Add(Me.label93)
        Me.tabPage1.Controls.Add(Me.KeyFilteredBox16)
        Me.tabPage1.Controls.Add(Me.label94)
        Me.tabPage1.Controls.Add(Me.KeyFilteredBox4)
        Me.tabPage1.Controls.Add(Me.label95)
        Me.tabPage1.Controls.Add(Me.KeyFilteredBox20)
        Me.tabPage1.Controls.Add(Me.label96)
        Me.tabPage1.Controls.Add(Me.KeyFilteredBox23)
        Me.tabPage1.Controls.Add(Me.label97)
        Me.tabPage1.Controls.Add(Me.KeyFilteredBox31)
        Me.tabPage1.Controls.Add(Me.label98)
        Me.tabPage1.Controls.Add(Me.KeyFilteredBox13)
        Me.tabPage1.Controls.Add(Me.label99)
        Me.tabPage1.Controls.Add(Me.button9)
        Me.tabPage1.Controls.Add(Me.button10)
        Me.tabPage1.Controls.Add(Me.label100)
        Me.tabPage1.Controls.Add(Me.InputBox082)
        Me.tabPage1.Controls.Add(Me.label101)
        Me.tabPage1.Controls.Add(Me.InputBox072)
        Me.tabPage1.Controls.Add(Me.label102)
        Me.tabPage1.Controls.Add(Me.InputBox052)
        Me.tabPage1.Controls.Add(Me.label103)
        Me.tabPage1.Controls.Add(Me.InputBox032)
        Me.tabPage1.Controls.Add(Me.label104)
        Me.tabPage1.Controls.Add(Me.KeyFilteredBox3)
        Me.tabPage1.Controls.Add(Me.label105)
        Me.tabPage1.Controls.Add(Me.KeyFilteredBox2)
        Me.tabPage1.Controls.Add(Me.label106)
        Me.tabPage1.Controls.Add(Me.KeyFilteredBox24)
        Me.tabPage1.Controls.Add(Me.label107)
        Me.tabPage1.Controls.Add(Me.InputBox152)
        Me.tabPage1.Controls.Add(Me.label108)
        Me.tabPage1.Controls.Add(Me.KeyFilteredBox27)
        Me.tabPage1.Controls.Add(Me.label109)
        Me.tabPage1.Controls.Add(Me.InputBox112)
        Me.tabPage1.Controls.Add(Me.label110)
        Me.tabPage1.Controls.Add(Me.KeyFilteredBox17)
        Me.tabPage1.Controls.Add(Me.label111)
        Me.tabPage1.Controls.Add(Me.KeyFilteredBox5)
        Me.tabPage1.Controls.Add(Me.label112)
        Me.tabPage1.Controls.Add(Me.KeyFilteredBox18)
        Me.tabPage1.Controls.Add(Me.label113)
        Me.tabPage1.Controls.Add(Me.KeyFilteredBox21)
        Me.tabPage1.Controls.Add(Me.label114)
        Me.tabPage1.Controls.Add(Me.KeyFilteredBox29)
        Me.tabPage1.Controls.Add(Me.label115)
        Me.tabPage1.Controls.Add(Me.InputBox122)
        Me.tabPage1.Controls.Add(Me.button23)
        Me.tabPage1.Controls.Add(Me.button24)
        Me.tabPage1.Controls.Add(Me.ChangeWatchedBox1)
        Me.tabPage1.Controls.Add(Me.PlainBox4)
        Me.tabPage1.Controls.Add(Me.ChangeWatchedBox2)
        Me.tabPage1.Controls.Add(Me.PlainBox5)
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
        Me.tabPage2.Controls.Add(Me.GetInputBox03)
        Me.tabPage2.Controls.Add(Me.label118)
        Me.tabPage2.Controls.Add(Me.GetInputBox02)
        Me.tabPage2.Controls.Add(Me.label119)
        Me.tabPage2.Controls.Add(Me.GetInputBox06)
        Me.tabPage2.Controls.Add(Me.label120)
        Me.tabPage2.Controls.Add(Me.GetInputBox05)
        Me.tabPage2.Controls.Add(Me.label121)
        Me.tabPage2.Controls.Add(Me.GetInputBox10)
        Me.tabPage2.Controls.Add(Me.label122)
        Me.tabPage2.Controls.Add(Me.GetInputBox09)
        Me.tabPage2.Controls.Add(Me.label123)
        Me.tabPage2.Controls.Add(Me.GetInputBox12)
        Me.tabPage2.Controls.Add(Me.label124)
        Me.tabPage2.Controls.Add(Me.GetInputBox11)
        Me.tabPage2.Controls.Add(Me.label125)
        Me.tabPage2.Controls.Add(Me.GetInputBox08)
        Me.tabPage2.Controls.Add(Me.label126)
        Me.tabPage2.Controls.Add(Me.GetInputBox07)
        Me.tabPage2.Controls.Add(Me.label127)
        Me.tabPage2.Controls.Add(Me.GetInputBox01)
        Me.tabPage2.Controls.Add(Me.label128)
        Me.tabPage2.Controls.Add(Me.GetInputBox04)
        Me.tabPage2.Controls.Add(Me.label129)
        Me.tabPage2.Controls.Add(Me.button13)
        Me.tabPage2.Controls.Add(Me.button14)
        Me.tabPage2.Controls.Add(Me.label130)
        Me.tabPage2.Controls.Add(Me.GetInputBox202)
        Me.tabPage2.Controls.Add(Me.label131)
        Me.tabPage2.Controls.Add(Me.GetInputBox192)
        Me.tabPage2.Controls.Add(Me.label132)
        Me.tabPage2.Controls.Add(Me.GetInputBox232)
        Me.tabPage2.Controls.Add(Me.label133)
        Me.tabPage2.Controls.Add(Me.GetInputBox222)
        Me.tabPage2.Controls.Add(Me.label134)
        Me.tabPage2.Controls.Add(Me.GetInputBox272)
        Me.tabPage2.Controls.Add(Me.label135)
        Me.tabPage2.Controls.Add(Me.GetInputBox262)
        Me.tabPage2.Controls.Add(Me.label136)
        Me.tabPage2.Controls.Add(Me.GetInputBox292)
        Me.tabPage2.Controls.Add(Me.label137)
        Me.tabPage2.Controls.Add(Me.GetInputBox282)
        Me.tabPage2.Controls.Add(Me.label138)
        Me.tabPage2.Controls.Add(Me.GetInputBox252)
        Me.tabPage2.Controls.Add(Me.label139)
        Me.tabPage2.Controls.Add(Me.GetInputBox24)
        Me.tabPage2.Controls.Add(Me.label140)
        Me.tabPage2.Controls.Add(Me.GetInputBox182)
        Me.tabPage2.Controls.Add(Me.label141)
        Me.tabPage2.Controls.Add(Me.GetInputBox212)
        Me.tabPage2.Controls.Add(Me.label142)
        Me.tabPage2.Controls.Add(Me.button15)
        Me.tabPage2.Controls.Add(Me.button16)
        Me.tabPage2.Controls.Add(Me.label143)
        Me.tabPage2.Controls.Add(Me.GetInputBox082)
        Me.tabPage2.Controls.Add(Me.label144)
        Me.tabPage2.Controls.Add(Me.GetInputBox072)
        Me.tabPage2.Controls.Add(Me.label145)
        Me.tabPage2.Controls.Add(Me.GetInputBox112)
        Me.tabPage2.Controls.Add(Me.label146)
        Me.tabPage2.Controls.Add(Me.GetInputBox102)
        Me.tabPage2.Controls.Add(Me.label147)
        Me.tabPage2.Controls.Add(Me.GetInputBox15)
        Me.tabPage2.Controls.Add(Me.label148)
        Me.tabPage2.Controls.Add(Me.GetInputBox142)
        Me.tabPage2.Controls.Add(Me.label149)
        Me.tabPage2.Controls.Add(Me.GetInputBox172)
        Me.tabPage2.Controls.Add(Me.label150)
        Me.tabPage2.Controls.Add(Me.GetInputBox16)
        Me.tabPage2.Controls.Add(Me.label151)
        Me.tabPage2.Controls.Add(Me.GetInputBox13)
        Me.tabPage2.Controls.Add(Me.label152)
        Me.tabPage2.Controls.Add(Me.GetInputBox122)
        Me.tabPage2.Controls.Add(Me.label153)
        Me.tabPage2.Controls.Add(Me.GetInputBox062)
        Me.tabPage2.Controls.Add(Me.label154)
        Me.tabPage2.Controls.Add(Me.GetInputBox092)
        Me.tabPage2.Controls.Add(Me.label155)
        Me.tabPage2.Controls.Add(Me.button17)
        Me.tabPage2.Controls.Add(Me.button18)
        Me.tabPage2.Controls.Add(Me.label156)
        Me.tabPage2.Controls.Add(Me.GetInputBox39)
        Me.tabPage2.Controls.Add(Me.label157)
        Me.tabPage2.Controls.Add(Me.GetInputBox38)
        Me.tabPage2.Controls.Add(Me.label158)
        Me.tabPage2.Controls.Add(Me.GetInputBox42)
        Me.tabPage2.Controls.Add(Me.label159)
        Me.tabPage2.Controls.Add(Me.GetInputBox41)
        Me.tabPage2.Controls.Add(Me.label160)
        Me.tabPage2.Controls.Add(Me.GetInputBox032)
        Me.tabPage2.Controls.Add(Me.label161)
        Me.tabPage2.Controls.Add(Me.GetInputBox022)
        Me.tabPage2.Controls.Add(Me.label162)
        Me.tabPage2.Controls.Add(Me.GetInputBox052)
        Me.tabPage2.Controls.Add(Me.label163)
        Me.tabPage2.Controls.Add(Me.GetInputBox042)
        Me.tabPage2.Controls.Add(Me.label164)
        Me.tabPage2.Controls.Add(Me.GetInputBox44)
        Me.tabPage2.Controls.Add(Me.label165)
        Me.tabPage2.Controls.Add(Me.GetInputBox43)
        Me.tabPage2.Controls.Add(Me.label166)
        Me.tabPage2.Controls.Add(Me.GetInputBox37)
        Me.tabPage2.Controls.Add(Me.label167)
        Me.tabPage2.Controls.Add(Me.GetInputBox40)
        Me.tabPage2.Controls.Add(Me.label168)
        Me.tabPage2.Controls.Add(Me.button19)
        Me.tabPage2.Controls.Add(Me.button20)
        Me.tabPage2.Controls.Add(Me.label169)
        Me.tabPage2.Controls.Add(Me.GetInputBox52)
        Me.tabPage2.Controls.Add(Me.label170)
        Me.tabPage2.Controls.Add(Me.GetInputBox14)
        Me.tabPage2.Controls.Add(Me.label171)
        Me.tabPage2.Controls.Add(Me.GetInputBox18)
        Me.tabPage2.Controls.Add(Me.label172)
        Me.tabPage2.Controls.Add(Me.GetInputBox17)
        Me.tabPage2.Controls.Add(Me.label173)
        Me.tabPage2.Controls.Add(Me.GetInputBox22)
        Me.tabPage2.Controls.Add(Me.label174)
        Me.tabPage2.Controls.Add(Me.GetInputBox21)
        Me.tabPage2.Controls.Add(Me.label175)
        Me.tabPage2.Controls.Add(Me.GetInputBox50)
        Me.tabPage2.Controls.Add(Me.label176)
        Me.tabPage2.Controls.Add(Me.GetInputBox23)
        Me.tabPage2.Controls.Add(Me.label177)
        Me.tabPage2.Controls.Add(Me.GetInputBox20)
        Me.tabPage2.Controls.Add(Me.label178)
        Me.tabPage2.Controls.Add(Me.GetInputBox19)
        Me.tabPage2.Controls.Add(Me.label179)
        Me.tabPage2.Controls.Add(Me.GetInputBox53)
        Me.tabPage2.Controls.Add(Me.label180)
        Me.tabPage2.Controls.Add(Me.GetInputBox51)
        Me.tabPage2.Controls.Add(Me.label181)
        Me.tabPage2.Controls.Add(Me.button21)
        Me.tabPage2.Controls.Add(Me.button22)
        Me.tabPage2.Controls.Add(Me.label182)
        Me.tabPage2.Controls.Add(Me.GetInputBox27)
        Me.tabPage2.Controls.Add(Me.label183)
        Me.tabPage2.Controls.Add(Me.GetInputBox26)
        Me.tabPage2.Controls.Add(Me.label184)
        Me.tabPage2.Controls.Add(Me.GetInputBox30)
        Me.tabPage2.Controls.Add(Me.label185)
        Me.tabPage2.Controls.Add(Me.GetInputBox29)
        Me.tabPage2.Controls.Add(Me.label186)
        Me.tabPage2.Controls.Add(Me.GetInputBox34)
        Me.tabPage2.Controls.Add(Me.label187)
        Me.tabPage2.Controls.Add(Me.GetInputBox33)
        Me.tabPage2.Controls.Add(Me.label188)
        Me.tabPage2.Controls.Add(Me.GetInputBox36)
        Me.tabPage2.Controls.Add(Me.label189)
        Me.tabPage2.Controls.Add(Me.GetInputBox35)
        Me.tabPage2.Controls.Add(Me.label190)
        Me.tabPage2.Controls.Add(Me.GetInputBox32)
        Me.tabPage2.Controls.Add(Me.label191)
        Me.tabPage2.Controls.Add(Me.GetInputBox31)
        Me.tabPage2.Controls.Add(Me.label192)
        Me.tabPage2.Controls.Add(Me.GetInputBox25)
        Me.tabPage2.Controls.Add(Me.label193)
        Me.tabPage2.Controls.Add(Me.GetInputBox28)
        Me.tabPage2.Location = New System.Drawing.Point(4, 22)
        Me.tabPage2.Name = "tabPage2"
        Me.tabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPage2.Size = New System.Drawing.Size(1032, 689)
        Me.tabPage2.TabIndex = 1
        Me.tabPage2.Text = "tabPage2"
        Me.tabPage2.UseVisualStyleBackColor = True
        '
        '_label11
        '
        Me._label11.AutoSize = True
        Me._label11.Location = New System.Drawing.Point(6, 8)
        Me._label11.Name = "_label11"
        Me._label11.Size = New System.Drawing.Size(52, 13)
        Me._label11.TabIndex = 0
        Me._label11.Text = "Settings"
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
        '_label12
        '
        Me._label12.AutoSize = True
        Me._label12.Location = New System.Drawing.Point(6, 61)
        Me._label12.Name = "_label12"
        Me._label12.Size = New System.Drawing.Size(45, 13)
        Me._label12.TabIndex = 3
        Me._label12.Text = "+0"
        '
        'GetComboBox01
        '
        Me.GetComboBox01.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GetComboBox01.FormattingEnabled = True
        Me.GetComboBox01.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100", "101", "102", "103", "104", "105", "106", "107", "108", "109", "110", "111", "112", "113", "114", "115", "116", "117", "118", "119", "120", "121", "122", "123", "124", "125", "126", "127", "128", "129", "130", "131", "132", "133", "134", "135", "136", "137", "138", "139", "140", "141", "142", "143", "144", "145", "146", "147", "148", "149", "150", "151", "152", "153", "154", "155", "156", "157", "158", "159", "160", "161", "162", "163", "164", "165", "166", "167", "168", "169", "170", "171", "172", "173", "174", "175", "176", "177", "178", "179", "180", "181", "182", "183", "184", "185", "186", "187", "188", "189", "190", "191", "192", "193", "194", "195", "196", "197", "198", "199", "200", "201", "202", "203", "204", "205", "206", "207", "208", "209", "210", "211", "212", "213", "214", "215", "216", "217", "218", "219", "220", "221", "222", "223", "224", "225", "226", "227", "228", "229", "230", "231", "232", "233", "234", "235", "236", "237", "238", "239", "240", "241", "242", "243", "244", "245", "246", "247", "248", "249", "250", "251", "252", "253", "254", "255"})
        Me.GetComboBox01.Location = New System.Drawing.Point(56, 58)
        Me.GetComboBox01.Name = "GetComboBox01"
        Me.GetComboBox01.Size = New System.Drawing.Size(100, 21)
        Me.GetComboBox01.TabIndex = 4
        '
        '_label13
        '
        Me._label13.AutoSize = True
        Me._label13.Location = New System.Drawing.Point(6, 85)
        Me._label13.Name = "_label13"
        Me._label13.Size = New System.Drawing.Size(45, 13)
        Me._label13.TabIndex = 5
        Me._label13.Text = "+4"
        '
        'GetComboBox05
        '
        Me.GetComboBox05.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GetComboBox05.FormattingEnabled = True
        Me.GetComboBox05.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100", "101", "102", "103", "104", "105", "106", "107", "108", "109", "110", "111", "112", "113", "114", "115", "116", "117", "118", "119", "120", "121", "122", "123", "124", "125", "126", "127", "128", "129", "130", "131", "132", "133", "134", "135", "136", "137", "138", "139", "140", "141", "142", "143", "144", "145", "146", "147", "148", "149", "150", "151", "152", "153", "154", "155", "156", "157", "158", "159", "160", "161", "162", "163", "164", "165", "166", "167", "168", "169", "170", "171", "172", "173", "174", "175", "176", "177", "178", "179", "180", "181", "182", "183", "184", "185", "186", "187", "188", "189", "190", "191", "192", "193", "194", "195", "196", "197", "198", "199", "200", "201", "202", "203", "204", "205", "206", "207", "208", "209", "210", "211", "212", "213", "214", "215", "216", "217", "218", "219", "220", "221", "222", "223", "224", "225", "226", "227", "228", "229", "230", "231", "232", "233", "234", "235", "236", "237", "238", "239", "240", "241", "242", "243", "244", "245", "246", "247", "248", "249", "250", "251", "252", "253", "254", "255"})
        Me.GetComboBox05.Location = New System.Drawing.Point(56, 82)
        Me.GetComboBox05.Name = "GetComboBox05"
        Me.GetComboBox05.Size = New System.Drawing.Size(100, 21)
        Me.GetComboBox05.TabIndex = 6
        '
        '_label14
        '
        Me._label14.AutoSize = True
        Me._label14.Location = New System.Drawing.Point(6, 109)
        Me._label14.Name = "_label14"
        Me._label14.Size = New System.Drawing.Size(45, 13)
        Me._label14.TabIndex = 7
        Me._label14.Text = "+8"
        '
        'GetComboBox06
        '
        Me.GetComboBox06.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GetComboBox06.FormattingEnabled = True
        Me.GetComboBox06.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100", "101", "102", "103", "104", "105", "106", "107", "108", "109", "110", "111", "112", "113", "114", "115", "116", "117", "118", "119", "120", "121", "122", "123", "124", "125", "126", "127", "128", "129", "130", "131", "132", "133", "134", "135", "136", "137", "138", "139", "140", "141", "142", "143", "144", "145", "146", "147", "148", "149", "150", "151", "152", "153", "154", "155", "156", "157", "158", "159", "160", "161", "162", "163", "164", "165", "166", "167", "168", "169", "170", "171", "172", "173", "174", "175", "176", "177", "178", "179", "180", "181", "182", "183", "184", "185", "186", "187", "188", "189", "190", "191", "192", "193", "194", "195", "196", "197", "198", "199", "200", "201", "202", "203", "204", "205", "206", "207", "208", "209", "210", "211", "212", "213", "214", "215", "216", "217", "218", "219", "220", "221", "222", "223", "224", "225", "226", "227", "228", "229", "230", "231", "232", "233", "234", "235", "236", "237", "238", "239", "240", "241", "242", "243", "244", "245", "246", "247", "248", "249", "250", "251", "252", "253", "254", "255"})
        Me.GetComboBox06.Location = New System.Drawing.Point(56, 106)
        Me.GetComboBox06.Name = "GetComboBox06"
        Me.GetComboBox06.Size = New System.Drawing.Size(100, 21)
        Me.GetComboBox06.TabIndex = 8
        '
        '_label15
        '
        Me._label15.AutoSize = True
        Me._label15.Location = New System.Drawing.Point(6, 133)
        Me._label15.Name = "_label15"
        Me._label15.Size = New System.Drawing.Size(45, 13)
        Me._label15.TabIndex = 9
        Me._label15.Text = "+16"
        '
        'GetComboBox04
        '
        Me.GetComboBox04.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GetComboBox04.FormattingEnabled = True
        Me.GetComboBox04.Items.AddRange(New Object() {"12", "13"})
        Me.GetComboBox04.Location = New System.Drawing.Point(56, 130)
        Me.GetComboBox04.Name = "GetComboBox04"
        Me.GetComboBox04.Size = New System.Drawing.Size(100, 21)
        Me.GetComboBox04.TabIndex = 10
        '
        '_label16
        '
        Me._label16.AutoSize = True
        Me._label16.Location = New System.Drawing.Point(6, 157)
        Me._label16.Name = "_label16"
        Me._label16.Size = New System.Drawing.Size(45, 13)
        Me._label16.TabIndex = 11
        Me._label16.Text = "+24"
        '
        'GetInputBox302
        '
        Me.GetInputBox302.Location = New System.Drawing.Point(56, 154)
        Me.GetInputBox302.Name = "GetInputBox302"
        Me.GetInputBox302.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox302.TabIndex = 12
        '
        '_label17
        '
        Me._label17.AutoSize = True
        Me._label17.Location = New System.Drawing.Point(6, 181)
        Me._label17.Name = "_label17"
        Me._label17.Size = New System.Drawing.Size(45, 13)
        Me._label17.TabIndex = 13
        Me._label17.Text = "+28"
        '
        'GetComboBox02
        '
        Me.GetComboBox02.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GetComboBox02.FormattingEnabled = True
        Me.GetComboBox02.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100", "101", "102", "103", "104", "105", "106", "107", "108", "109", "110", "111", "112", "113", "114", "115", "116", "117", "118", "119", "120", "121", "122", "123", "124", "125", "126", "127", "128", "129", "130", "131", "132", "133", "134", "135", "136", "137", "138", "139", "140", "141", "142", "143", "144", "145", "146", "147", "148", "149", "150", "151", "152", "153", "154", "155", "156", "157", "158", "159", "160", "161", "162", "163", "164", "165", "166", "167", "168", "169", "170", "171", "172", "173", "174", "175", "176", "177", "178", "179", "180", "181", "182", "183", "184", "185", "186", "187", "188", "189", "190", "191", "192", "193", "194", "195", "196", "197", "198", "199", "200", "201", "202", "203", "204", "205", "206", "207", "208", "209", "210", "211", "212", "213", "214", "215", "216", "217", "218", "219", "220", "221", "222", "223", "224", "225", "226", "227", "228", "229", "230", "231", "232", "233", "234", "235", "236", "237", "238", "239", "240", "241", "242", "243", "244", "245", "246", "247", "248", "249", "250", "251", "252", "253", "254", "255"})
        Me.GetComboBox02.Location = New System.Drawing.Point(56, 178)
        Me.GetComboBox02.Name = "GetComboBox02"
        Me.GetComboBox02.Size = New System.Drawing.Size(100, 21)
        Me.GetComboBox02.TabIndex = 14
        '
        '_label18
        '
        Me._label18.AutoSize = True
        Me._label18.Location = New System.Drawing.Point(6, 205)
        Me._label18.Name = "_label18"
        Me._label18.Size = New System.Drawing.Size(45, 13)
        Me._label18.TabIndex = 15
        Me._label18.Text = "+29"
        '
        'GetComboBox03
        '
        Me.GetComboBox03.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GetComboBox03.FormattingEnabled = True
        Me.GetComboBox03.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100", "101", "102", "103", "104", "105", "106", "107", "108", "109", "110", "111", "112", "113", "114", "115", "116", "117", "118", "119", "120", "121", "122", "123", "124", "125", "126", "127", "128", "129", "130", "131", "132", "133", "134", "135", "136", "137", "138", "139", "140", "141", "142", "143", "144", "145", "146", "147", "148", "149", "150", "151", "152", "153", "154", "155", "156", "157", "158", "159", "160", "161", "162", "163", "164", "165", "166", "167", "168", "169", "170", "171", "172", "173", "174", "175", "176", "177", "178", "179", "180", "181", "182", "183", "184", "185", "186", "187", "188", "189", "190", "191", "192", "193", "194", "195", "196", "197", "198", "199", "200", "201", "202", "203", "204", "205", "206", "207", "208", "209", "210", "211", "212", "213", "214", "215", "216", "217", "218", "219", "220", "221", "222", "223", "224", "225", "226", "227", "228", "229", "230", "231", "232", "233", "234", "235", "236", "237", "238", "239", "240", "241", "242", "243", "244", "245", "246", "247", "248", "249", "250", "251", "252", "253", "254", "255"})
        Me.GetComboBox03.Location = New System.Drawing.Point(56, 202)
        Me.GetComboBox03.Name = "GetComboBox03"
        Me.GetComboBox03.Size = New System.Drawing.Size(100, 21)
        Me.GetComboBox03.TabIndex = 16
        '
        '_label19
        '
        Me._label19.AutoSize = True
        Me._label19.Location = New System.Drawing.Point(6, 229)
        Me._label19.Name = "_label19"
        Me._label19.Size = New System.Drawing.Size(45, 13)
        Me._label19.TabIndex = 17
        Me._label19.Text = "+32"
        '
        'GetInputBox352
        '
        Me.GetInputBox352.Location = New System.Drawing.Point(56, 226)
        Me.GetInputBox352.Name = "GetInputBox352"
        Me.GetInputBox352.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox352.TabIndex = 18
        '
        '_label20
        '
        Me._label20.AutoSize = True
        Me._label20.Location = New System.Drawing.Point(6, 253)
        Me._label20.Name = "_label20"
        Me._label20.Size = New System.Drawing.Size(45, 13)
        Me._label20.TabIndex = 19
        Me._label20.Text = "+36"
        '
        'GetInputBox342
        '
        Me.GetInputBox342.Location = New System.Drawing.Point(56, 250)
        Me.GetInputBox342.Name = "GetInputBox342"
        Me.GetInputBox342.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox342.TabIndex = 20
        '
        '_label21
        '
        Me._label21.AutoSize = True
        Me._label21.Location = New System.Drawing.Point(6, 277)
        Me._label21.Name = "_label21"
        Me._label21.Size = New System.Drawing.Size(45, 13)
        Me._label21.TabIndex = 21
        Me._label21.Text = "+40"
        '
        'GetInputBox312
        '
        Me.GetInputBox312.Location = New System.Drawing.Point(56, 274)
        Me.GetInputBox312.Name = "GetInputBox312"
        Me.GetInputBox312.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox312.TabIndex = 22
        '
        '_label22
        '
        Me._label22.AutoSize = True
        Me._label22.Location = New System.Drawing.Point(6, 301)
        Me._label22.Name = "_label22"
        Me._label22.Size = New System.Drawing.Size(45, 13)
        Me._label22.TabIndex = 23
        Me._label22.Text = "+44"
        '
        'GetInputBox332
        '
        Me.GetInputBox332.Location = New System.Drawing.Point(56, 298)
        Me.GetInputBox332.Name = "GetInputBox332"
        Me.GetInputBox332.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox332.TabIndex = 24
        '
        '_label23
        '
        Me._label23.AutoSize = True
        Me._label23.Location = New System.Drawing.Point(6, 325)
        Me._label23.Name = "_label23"
        Me._label23.Size = New System.Drawing.Size(45, 13)
        Me._label23.TabIndex = 25
        Me._label23.Text = "+52"
        '
        'GetInputBox372
        '
        Me.GetInputBox372.Location = New System.Drawing.Point(56, 322)
        Me.GetInputBox372.Name = "GetInputBox372"
        Me.GetInputBox372.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox372.TabIndex = 26
        '
        '_label24
        '
        Me._label24.AutoSize = True
        Me._label24.Location = New System.Drawing.Point(6, 349)
        Me._label24.Name = "_label24"
        Me._label24.Size = New System.Drawing.Size(45, 13)
        Me._label24.TabIndex = 27
        Me._label24.Text = "+56"
        '
        'GetInputBox322
        '
        Me.GetInputBox322.Location = New System.Drawing.Point(56, 346)
        Me.GetInputBox322.Name = "GetInputBox322"
        Me.GetInputBox322.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox322.TabIndex = 28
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
        'GetInputBox402
        '
        Me.GetInputBox402.Location = New System.Drawing.Point(56, 370)
        Me.GetInputBox402.Name = "GetInputBox402"
        Me.GetInputBox402.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox402.TabIndex = 30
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
        'GetInputBox392
        '
        Me.GetInputBox392.Location = New System.Drawing.Point(56, 394)
        Me.GetInputBox392.Name = "GetInputBox392"
        Me.GetInputBox392.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox392.TabIndex = 32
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
        'GetInputBox382
        '
        Me.GetInputBox382.Location = New System.Drawing.Point(56, 418)
        Me.GetInputBox382.Name = "GetInputBox382"
        Me.GetInputBox382.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox382.TabIndex = 34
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
        'GetInputBox362
        '
        Me.GetInputBox362.Location = New System.Drawing.Point(56, 442)
        Me.GetInputBox362.Name = "GetInputBox362"
        Me.GetInputBox362.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox362.TabIndex = 36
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
        'InputBox17
        '
        Me.InputBox17.Location = New System.Drawing.Point(56, 466)
        Me.InputBox17.Name = "InputBox17"
        Me.InputBox17.Size = New System.Drawing.Size(100, 20)
        Me.InputBox17.TabIndex = 38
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
        'GetComboBox10
        '
        Me.GetComboBox10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GetComboBox10.FormattingEnabled = True
        Me.GetComboBox10.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100", "101", "102", "103", "104", "105", "106", "107", "108", "109", "110", "111", "112", "113", "114", "115", "116", "117", "118", "119", "120", "121", "122", "123", "124", "125", "126", "127", "128", "129", "130", "131", "132", "133", "134", "135", "136", "137", "138", "139", "140", "141", "142", "143", "144", "145", "146", "147", "148", "149", "150", "151", "152", "153", "154", "155", "156", "157", "158", "159", "160", "161", "162", "163", "164", "165", "166", "167", "168", "169", "170", "171", "172", "173", "174", "175", "176", "177", "178", "179", "180", "181", "182", "183", "184", "185", "186", "187", "188", "189", "190", "191", "192", "193", "194", "195", "196", "197", "198", "199", "200", "201", "202", "203", "204", "205", "206", "207", "208", "209", "210", "211", "212", "213", "214", "215", "216", "217", "218", "219", "220", "221", "222", "223", "224", "225", "226", "227", "228", "229", "230", "231", "232", "233", "234", "235", "236", "237", "238", "239", "240", "241", "242", "243", "244", "245", "246", "247", "248", "249", "250", "251", "252", "253", "254", "255"})
        Me.GetComboBox10.Location = New System.Drawing.Point(226, 58)
        Me.GetComboBox10.Name = "GetComboBox10"
        Me.GetComboBox10.Size = New System.Drawing.Size(100, 21)
        Me.GetComboBox10.TabIndex = 43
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
        'GetComboBox07
        '
        Me.GetComboBox07.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GetComboBox07.FormattingEnabled = True
        Me.GetComboBox07.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100", "101", "102", "103", "104", "105", "106", "107", "108", "109", "110", "111", "112", "113", "114", "115", "116", "117", "118", "119", "120", "121", "122", "123", "124", "125", "126", "127", "128", "129", "130", "131", "132", "133", "134", "135", "136", "137", "138", "139", "140", "141", "142", "143", "144", "145", "146", "147", "148", "149", "150", "151", "152", "153", "154", "155", "156", "157", "158", "159", "160", "161", "162", "163", "164", "165", "166", "167", "168", "169", "170", "171", "172", "173", "174", "175", "176", "177", "178", "179", "180", "181", "182", "183", "184", "185", "186", "187", "188", "189", "190", "191", "192", "193", "194", "195", "196", "197", "198", "199", "200", "201", "202", "203", "204", "205", "206", "207", "208", "209", "210", "211", "212", "213", "214", "215", "216", "217", "218", "219", "220", "221", "222", "223", "224", "225", "226", "227", "228", "229", "230", "231", "232", "233", "234", "235", "236", "237", "238", "239", "240", "241", "242", "243", "244", "245", "246", "247", "248", "249", "250", "251", "252", "253", "254", "255"})
        Me.GetComboBox07.Location = New System.Drawing.Point(226, 82)
        Me.GetComboBox07.Name = "GetComboBox07"
        Me.GetComboBox07.Size = New System.Drawing.Size(100, 21)
        Me.GetComboBox07.TabIndex = 45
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
        'GetComboBox08
        '
        Me.GetComboBox08.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GetComboBox08.FormattingEnabled = True
        Me.GetComboBox08.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100", "101", "102", "103", "104", "105", "106", "107", "108", "109", "110", "111", "112", "113", "114", "115", "116", "117", "118", "119", "120", "121", "122", "123", "124", "125", "126", "127", "128", "129", "130", "131", "132", "133", "134", "135", "136", "137", "138", "139", "140", "141", "142", "143", "144", "145", "146", "147", "148", "149", "150", "151", "152", "153", "154", "155", "156", "157", "158", "159", "160", "161", "162", "163", "164", "165", "166", "167", "168", "169", "170", "171", "172", "173", "174", "175", "176", "177", "178", "179", "180", "181", "182", "183", "184", "185", "186", "187", "188", "189", "190", "191", "192", "193", "194", "195", "196", "197", "198", "199", "200", "201", "202", "203", "204", "205", "206", "207", "208", "209", "210", "211", "212", "213", "214", "215", "216", "217", "218", "219", "220", "221", "222", "223", "224", "225", "226", "227", "228", "229", "230", "231", "232", "233", "234", "235", "236", "237", "238", "239", "240", "241", "242", "243", "244", "245", "246", "247", "248", "249", "250", "251", "252", "253", "254", "255"})
        Me.GetComboBox08.Location = New System.Drawing.Point(226, 106)
        Me.GetComboBox08.Name = "GetComboBox08"
        Me.GetComboBox08.Size = New System.Drawing.Size(100, 21)
        Me.GetComboBox08.TabIndex = 47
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
        'GetComboBox09
        '
        Me.GetComboBox09.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GetComboBox09.FormattingEnabled = True
        Me.GetComboBox09.Items.AddRange(New Object() {"12", "13"})
        Me.GetComboBox09.Location = New System.Drawing.Point(226, 130)
        Me.GetComboBox09.Name = "GetComboBox09"
        Me.GetComboBox09.Size = New System.Drawing.Size(100, 21)
        Me.GetComboBox09.TabIndex = 49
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
        'InputBox03
        '
        Me.InputBox03.Location = New System.Drawing.Point(226, 154)
        Me.InputBox03.Name = "InputBox03"
        Me.InputBox03.Size = New System.Drawing.Size(100, 20)
        Me.InputBox03.TabIndex = 51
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
        'ComboBox02
        '
        Me.ComboBox02.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox02.FormattingEnabled = True
        Me.ComboBox02.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100", "101", "102", "103", "104", "105", "106", "107", "108", "109", "110", "111", "112", "113", "114", "115", "116", "117", "118", "119", "120", "121", "122", "123", "124", "125", "126", "127", "128", "129", "130", "131", "132", "133", "134", "135", "136", "137", "138", "139", "140", "141", "142", "143", "144", "145", "146", "147", "148", "149", "150", "151", "152", "153", "154", "155", "156", "157", "158", "159", "160", "161", "162", "163", "164", "165", "166", "167", "168", "169", "170", "171", "172", "173", "174", "175", "176", "177", "178", "179", "180", "181", "182", "183", "184", "185", "186", "187", "188", "189", "190", "191", "192", "193", "194", "195", "196", "197", "198", "199", "200", "201", "202", "203", "204", "205", "206", "207", "208", "209", "210", "211", "212", "213", "214", "215", "216", "217", "218", "219", "220", "221", "222", "223", "224", "225", "226", "227", "228", "229", "230", "231", "232", "233", "234", "235", "236", "237", "238", "239", "240", "241", "242", "243", "244", "245", "246", "247", "248", "249", "250", "251", "252", "253", "254", "255"})
        Me.ComboBox02.Location = New System.Drawing.Point(226, 178)
        Me.ComboBox02.Name = "ComboBox02"
        Me.ComboBox02.Size = New System.Drawing.Size(100, 21)
        Me.ComboBox02.TabIndex = 53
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
        'ComboBox01
        '
        Me.ComboBox01.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox01.FormattingEnabled = True
        Me.ComboBox01.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100", "101", "102", "103", "104", "105", "106", "107", "108", "109", "110", "111", "112", "113", "114", "115", "116", "117", "118", "119", "120", "121", "122", "123", "124", "125", "126", "127", "128", "129", "130", "131", "132", "133", "134", "135", "136", "137", "138", "139", "140", "141", "142", "143", "144", "145", "146", "147", "148", "149", "150", "151", "152", "153", "154", "155", "156", "157", "158", "159", "160", "161", "162", "163", "164", "165", "166", "167", "168", "169", "170", "171", "172", "173", "174", "175", "176", "177", "178", "179", "180", "181", "182", "183", "184", "185", "186", "187", "188", "189", "190", "191", "192", "193", "194", "195", "196", "197", "198", "199", "200", "201", "202", "203", "204", "205", "206", "207", "208", "209", "210", "211", "212", "213", "214", "215", "216", "217", "218", "219", "220", "221", "222", "223", "224", "225", "226", "227", "228", "229", "230", "231", "232", "233", "234", "235", "236", "237", "238", "239", "240", "241", "242", "243", "244", "245", "246", "247", "248", "249", "250", "251", "252", "253", "254", "255"})
        Me.ComboBox01.Location = New System.Drawing.Point(226, 202)
        Me.ComboBox01.Name = "ComboBox01"
        Me.ComboBox01.Size = New System.Drawing.Size(100, 21)
        Me.ComboBox01.TabIndex = 55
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
        'GetInputBox47
        '
        Me.GetInputBox47.Location = New System.Drawing.Point(226, 226)
        Me.GetInputBox47.Name = "GetInputBox47"
        Me.GetInputBox47.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox47.TabIndex = 57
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
        'GetInputBox46
        '
        Me.GetInputBox46.Location = New System.Drawing.Point(226, 250)
        Me.GetInputBox46.Name = "GetInputBox46"
        Me.GetInputBox46.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox46.TabIndex = 59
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
        'InputBox022
        '
        Me.InputBox022.Location = New System.Drawing.Point(226, 274)
        Me.InputBox022.Name = "InputBox022"
        Me.InputBox022.Size = New System.Drawing.Size(100, 20)
        Me.InputBox022.TabIndex = 61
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
        'GetInputBox48
        '
        Me.GetInputBox48.Location = New System.Drawing.Point(226, 298)
        Me.GetInputBox48.Name = "GetInputBox48"
        Me.GetInputBox48.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox48.TabIndex = 63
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
        'GetInputBox45
        '
        Me.GetInputBox45.Location = New System.Drawing.Point(226, 322)
        Me.GetInputBox45.Name = "GetInputBox45"
        Me.GetInputBox45.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox45.TabIndex = 65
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
        'GetInputBox49
        '
        Me.GetInputBox49.Location = New System.Drawing.Point(226, 346)
        Me.GetInputBox49.Name = "GetInputBox49"
        Me.GetInputBox49.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox49.TabIndex = 67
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
        'GetInputBox412
        '
        Me.GetInputBox412.Location = New System.Drawing.Point(226, 370)
        Me.GetInputBox412.Name = "GetInputBox412"
        Me.GetInputBox412.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox412.TabIndex = 69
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
        'GetInputBox432
        '
        Me.GetInputBox432.Location = New System.Drawing.Point(226, 394)
        Me.GetInputBox432.Name = "GetInputBox432"
        Me.GetInputBox432.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox432.TabIndex = 71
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
        'GetInputBox422
        '
        Me.GetInputBox422.Location = New System.Drawing.Point(226, 418)
        Me.GetInputBox422.Name = "GetInputBox422"
        Me.GetInputBox422.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox422.TabIndex = 73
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
        'GetInputBox442
        '
        Me.GetInputBox442.Location = New System.Drawing.Point(226, 442)
        Me.GetInputBox442.Name = "GetInputBox442"
        Me.GetInputBox442.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox442.TabIndex = 75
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
        'InputBox16
        '
        Me.InputBox16.Location = New System.Drawing.Point(226, 466)
        Me.InputBox16.Name = "InputBox16"
        Me.InputBox16.Size = New System.Drawing.Size(100, 20)
        Me.InputBox16.TabIndex = 77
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
        'ComboBox09
        '
        Me.ComboBox09.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox09.FormattingEnabled = True
        Me.ComboBox09.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100", "101", "102", "103", "104", "105", "106", "107", "108", "109", "110", "111", "112", "113", "114", "115", "116", "117", "118", "119", "120", "121", "122", "123", "124", "125", "126", "127", "128", "129", "130", "131", "132", "133", "134", "135", "136", "137", "138", "139", "140", "141", "142", "143", "144", "145", "146", "147", "148", "149", "150", "151", "152", "153", "154", "155", "156", "157", "158", "159", "160", "161", "162", "163", "164", "165", "166", "167", "168", "169", "170", "171", "172", "173", "174", "175", "176", "177", "178", "179", "180", "181", "182", "183", "184", "185", "186", "187", "188", "189", "190", "191", "192", "193", "194", "195", "196", "197", "198", "199", "200", "201", "202", "203", "204", "205", "206", "207", "208", "209", "210", "211", "212", "213", "214", "215", "216", "217", "218", "219", "220", "221", "222", "223", "224", "225", "226", "227", "228", "229", "230", "231", "232", "233", "234", "235", "236", "237", "238", "239", "240", "241", "242", "243", "244", "245", "246", "247", "248", "249", "250", "251", "252", "253", "254", "255"})
        Me.ComboBox09.Location = New System.Drawing.Point(396, 58)
        Me.ComboBox09.Name = "ComboBox09"
        Me.ComboBox09.Size = New System.Drawing.Size(100, 21)
        Me.ComboBox09.TabIndex = 82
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
        'ComboBox04
        '
        Me.ComboBox04.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox04.FormattingEnabled = True
        Me.ComboBox04.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100", "101", "102", "103", "104", "105", "106", "107", "108", "109", "110", "111", "112", "113", "114", "115", "116", "117", "118", "119", "120", "121", "122", "123", "124", "125", "126", "127", "128", "129", "130", "131", "132", "133", "134", "135", "136", "137", "138", "139", "140", "141", "142", "143", "144", "145", "146", "147", "148", "149", "150", "151", "152", "153", "154", "155", "156", "157", "158", "159", "160", "161", "162", "163", "164", "165", "166", "167", "168", "169", "170", "171", "172", "173", "174", "175", "176", "177", "178", "179", "180", "181", "182", "183", "184", "185", "186", "187", "188", "189", "190", "191", "192", "193", "194", "195", "196", "197", "198", "199", "200", "201", "202", "203", "204", "205", "206", "207", "208", "209", "210", "211", "212", "213", "214", "215", "216", "217", "218", "219", "220", "221", "222", "223", "224", "225", "226", "227", "228", "229", "230", "231", "232", "233", "234", "235", "236", "237", "238", "239", "240", "241", "242", "243", "244", "245", "246", "247", "248", "249", "250", "251", "252", "253", "254", "255"})
        Me.ComboBox04.Location = New System.Drawing.Point(396, 82)
        Me.ComboBox04.Name = "ComboBox04"
        Me.ComboBox04.Size = New System.Drawing.Size(100, 21)
        Me.ComboBox04.TabIndex = 84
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
        'GetComboBox11
        '
        Me.GetComboBox11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GetComboBox11.FormattingEnabled = True
        Me.GetComboBox11.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100", "101", "102", "103", "104", "105", "106", "107", "108", "109", "110", "111", "112", "113", "114", "115", "116", "117", "118", "119", "120", "121", "122", "123", "124", "125", "126", "127", "128", "129", "130", "131", "132", "133", "134", "135", "136", "137", "138", "139", "140", "141", "142", "143", "144", "145", "146", "147", "148", "149", "150", "151", "152", "153", "154", "155", "156", "157", "158", "159", "160", "161", "162", "163", "164", "165", "166", "167", "168", "169", "170", "171", "172", "173", "174", "175", "176", "177", "178", "179", "180", "181", "182", "183", "184", "185", "186", "187", "188", "189", "190", "191", "192", "193", "194", "195", "196", "197", "198", "199", "200", "201", "202", "203", "204", "205", "206", "207", "208", "209", "210", "211", "212", "213", "214", "215", "216", "217", "218", "219", "220", "221", "222", "223", "224", "225", "226", "227", "228", "229", "230", "231", "232", "233", "234", "235", "236", "237", "238", "239", "240", "241", "242", "243", "244", "245", "246", "247", "248", "249", "250", "251", "252", "253", "254", "255"})
        Me.GetComboBox11.Location = New System.Drawing.Point(396, 106)
        Me.GetComboBox11.Name = "GetComboBox11"
        Me.GetComboBox11.Size = New System.Drawing.Size(100, 21)
        Me.GetComboBox11.TabIndex = 86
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
        'ComboBox06
        '
        Me.ComboBox06.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox06.FormattingEnabled = True
        Me.ComboBox06.Items.AddRange(New Object() {"12", "13"})
        Me.ComboBox06.Location = New System.Drawing.Point(396, 130)
        Me.ComboBox06.Name = "ComboBox06"
        Me.ComboBox06.Size = New System.Drawing.Size(100, 21)
        Me.ComboBox06.TabIndex = 88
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
        'InputBox14
        '
        Me.InputBox14.Location = New System.Drawing.Point(396, 154)
        Me.InputBox14.Name = "InputBox14"
        Me.InputBox14.Size = New System.Drawing.Size(100, 20)
        Me.InputBox14.TabIndex = 90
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
        'ComboBox08
        '
        Me.ComboBox08.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox08.FormattingEnabled = True
        Me.ComboBox08.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100", "101", "102", "103", "104", "105", "106", "107", "108", "109", "110", "111", "112", "113", "114", "115", "116", "117", "118", "119", "120", "121", "122", "123", "124", "125", "126", "127", "128", "129", "130", "131", "132", "133", "134", "135", "136", "137", "138", "139", "140", "141", "142", "143", "144", "145", "146", "147", "148", "149", "150", "151", "152", "153", "154", "155", "156", "157", "158", "159", "160", "161", "162", "163", "164", "165", "166", "167", "168", "169", "170", "171", "172", "173", "174", "175", "176", "177", "178", "179", "180", "181", "182", "183", "184", "185", "186", "187", "188", "189", "190", "191", "192", "193", "194", "195", "196", "197", "198", "199", "200", "201", "202", "203", "204", "205", "206", "207", "208", "209", "210", "211", "212", "213", "214", "215", "216", "217", "218", "219", "220", "221", "222", "223", "224", "225", "226", "227", "228", "229", "230", "231", "232", "233", "234", "235", "236", "237", "238", "239", "240", "241", "242", "243", "244", "245", "246", "247", "248", "249", "250", "251", "252", "253", "254", "255"})
        Me.ComboBox08.Location = New System.Drawing.Point(396, 178)
        Me.ComboBox08.Name = "ComboBox08"
        Me.ComboBox08.Size = New System.Drawing.Size(100, 21)
        Me.ComboBox08.TabIndex = 92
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
        'ComboBox07
        '
        Me.ComboBox07.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox07.FormattingEnabled = True
        Me.ComboBox07.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100", "101", "102", "103", "104", "105", "106", "107", "108", "109", "110", "111", "112", "113", "114", "115", "116", "117", "118", "119", "120", "121", "122", "123", "124", "125", "126", "127", "128", "129", "130", "131", "132", "133", "134", "135", "136", "137", "138", "139", "140", "141", "142", "143", "144", "145", "146", "147", "148", "149", "150", "151", "152", "153", "154", "155", "156", "157", "158", "159", "160", "161", "162", "163", "164", "165", "166", "167", "168", "169", "170", "171", "172", "173", "174", "175", "176", "177", "178", "179", "180", "181", "182", "183", "184", "185", "186", "187", "188", "189", "190", "191", "192", "193", "194", "195", "196", "197", "198", "199", "200", "201", "202", "203", "204", "205", "206", "207", "208", "209", "210", "211", "212", "213", "214", "215", "216", "217", "218", "219", "220", "221", "222", "223", "224", "225", "226", "227", "228", "229", "230", "231", "232", "233", "234", "235", "236", "237", "238", "239", "240", "241", "242", "243", "244", "245", "246", "247", "248", "249", "250", "251", "252", "253", "254", "255"})
        Me.ComboBox07.Location = New System.Drawing.Point(396, 202)
        Me.ComboBox07.Name = "ComboBox07"
        Me.ComboBox07.Size = New System.Drawing.Size(100, 21)
        Me.ComboBox07.TabIndex = 94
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
        'InputBox10
        '
        Me.InputBox10.Location = New System.Drawing.Point(396, 226)
        Me.InputBox10.Name = "InputBox10"
        Me.InputBox10.Size = New System.Drawing.Size(100, 20)
        Me.InputBox10.TabIndex = 96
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
        'InputBox09
        '
        Me.InputBox09.Location = New System.Drawing.Point(396, 250)
        Me.InputBox09.Name = "InputBox09"
        Me.InputBox09.Size = New System.Drawing.Size(100, 20)
        Me.InputBox09.TabIndex = 98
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
        'InputBox13
        '
        Me.InputBox13.Location = New System.Drawing.Point(396, 274)
        Me.InputBox13.Name = "InputBox13"
        Me.InputBox13.Size = New System.Drawing.Size(100, 20)
        Me.InputBox13.TabIndex = 100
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
        'InputBox11
        '
        Me.InputBox11.Location = New System.Drawing.Point(396, 298)
        Me.InputBox11.Name = "InputBox11"
        Me.InputBox11.Size = New System.Drawing.Size(100, 20)
        Me.InputBox11.TabIndex = 102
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
        'InputBox08
        '
        Me.InputBox08.Location = New System.Drawing.Point(396, 322)
        Me.InputBox08.Name = "InputBox08"
        Me.InputBox08.Size = New System.Drawing.Size(100, 20)
        Me.InputBox08.TabIndex = 104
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
        'InputBox12
        '
        Me.InputBox12.Location = New System.Drawing.Point(396, 346)
        Me.InputBox12.Name = "InputBox12"
        Me.InputBox12.Size = New System.Drawing.Size(100, 20)
        Me.InputBox12.TabIndex = 106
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
        'InputBox06
        '
        Me.InputBox06.Location = New System.Drawing.Point(396, 370)
        Me.InputBox06.Name = "InputBox06"
        Me.InputBox06.Size = New System.Drawing.Size(100, 20)
        Me.InputBox06.TabIndex = 108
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
        'InputBox05
        '
        Me.InputBox05.Location = New System.Drawing.Point(396, 394)
        Me.InputBox05.Name = "InputBox05"
        Me.InputBox05.Size = New System.Drawing.Size(100, 20)
        Me.InputBox05.TabIndex = 110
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
        'InputBox04
        '
        Me.InputBox04.Location = New System.Drawing.Point(396, 418)
        Me.InputBox04.Name = "InputBox04"
        Me.InputBox04.Size = New System.Drawing.Size(100, 20)
        Me.InputBox04.TabIndex = 112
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
        'InputBox07
        '
        Me.InputBox07.Location = New System.Drawing.Point(396, 442)
        Me.InputBox07.Name = "InputBox07"
        Me.InputBox07.Size = New System.Drawing.Size(100, 20)
        Me.InputBox07.TabIndex = 114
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
        'InputBox15
        '
        Me.InputBox15.Location = New System.Drawing.Point(396, 466)
        Me.InputBox15.Name = "InputBox15"
        Me.InputBox15.Size = New System.Drawing.Size(100, 20)
        Me.InputBox15.TabIndex = 116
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
        'InputBox132
        '
        Me.InputBox132.Location = New System.Drawing.Point(566, 58)
        Me.InputBox132.Name = "InputBox132"
        Me.InputBox132.Size = New System.Drawing.Size(100, 20)
        Me.InputBox132.TabIndex = 120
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
        'InputBox142
        '
        Me.InputBox142.Location = New System.Drawing.Point(566, 82)
        Me.InputBox142.Name = "InputBox142"
        Me.InputBox142.Size = New System.Drawing.Size(100, 20)
        Me.InputBox142.TabIndex = 122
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
        'InputBox102
        '
        Me.InputBox102.Location = New System.Drawing.Point(566, 106)
        Me.InputBox102.Name = "InputBox102"
        Me.InputBox102.Size = New System.Drawing.Size(100, 20)
        Me.InputBox102.TabIndex = 124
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
        'KeyFilteredBox15
        '
        Me.KeyFilteredBox15.Location = New System.Drawing.Point(566, 130)
        Me.KeyFilteredBox15.Name = "KeyFilteredBox15"
        Me.KeyFilteredBox15.Size = New System.Drawing.Size(100, 20)
        Me.KeyFilteredBox15.TabIndex = 126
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
        'InputBox02
        '
        Me.InputBox02.Location = New System.Drawing.Point(566, 154)
        Me.InputBox02.Name = "InputBox02"
        Me.InputBox02.Size = New System.Drawing.Size(100, 20)
        Me.InputBox02.TabIndex = 128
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
        'InputBox01
        '
        Me.InputBox01.Location = New System.Drawing.Point(566, 178)
        Me.InputBox01.Name = "InputBox01"
        Me.InputBox01.Size = New System.Drawing.Size(100, 20)
        Me.InputBox01.TabIndex = 130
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
        'InputBox042
        '
        Me.InputBox042.Location = New System.Drawing.Point(566, 202)
        Me.InputBox042.Name = "InputBox042"
        Me.InputBox042.Size = New System.Drawing.Size(100, 20)
        Me.InputBox042.TabIndex = 132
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
        'KeyFilteredBox19
        '
        Me.KeyFilteredBox19.Location = New System.Drawing.Point(566, 226)
        Me.KeyFilteredBox19.Name = "KeyFilteredBox19"
        Me.KeyFilteredBox19.Size = New System.Drawing.Size(100, 20)
        Me.KeyFilteredBox19.TabIndex = 134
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
        'KeyFilteredBox25
        '
        Me.KeyFilteredBox25.Location = New System.Drawing.Point(566, 250)
        Me.KeyFilteredBox25.Name = "KeyFilteredBox25"
        Me.KeyFilteredBox25.Size = New System.Drawing.Size(100, 20)
        Me.KeyFilteredBox25.TabIndex = 136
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
        'KeyFilteredBox22
        '
        Me.KeyFilteredBox22.Location = New System.Drawing.Point(566, 274)
        Me.KeyFilteredBox22.Name = "KeyFilteredBox22"
        Me.KeyFilteredBox22.Size = New System.Drawing.Size(100, 20)
        Me.KeyFilteredBox22.TabIndex = 138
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
        'InputBox062
        '
        Me.InputBox062.Location = New System.Drawing.Point(566, 298)
        Me.InputBox062.Name = "InputBox062"
        Me.InputBox062.Size = New System.Drawing.Size(100, 20)
        Me.InputBox062.TabIndex = 140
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
        'KeyFilteredBox30
        '
        Me.KeyFilteredBox30.Location = New System.Drawing.Point(566, 322)
        Me.KeyFilteredBox30.Name = "KeyFilteredBox30"
        Me.KeyFilteredBox30.Size = New System.Drawing.Size(100, 20)
        Me.KeyFilteredBox30.TabIndex = 142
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
        'InputBox092
        '
        Me.InputBox092.Location = New System.Drawing.Point(566, 346)
        Me.InputBox092.Name = "InputBox092"
        Me.InputBox092.Size = New System.Drawing.Size(100, 20)
        Me.InputBox092.TabIndex = 144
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
        'KeyFilteredBox12
        '
        Me.KeyFilteredBox12.Location = New System.Drawing.Point(736, 58)
        Me.KeyFilteredBox12.Name = "KeyFilteredBox12"
        Me.KeyFilteredBox12.Size = New System.Drawing.Size(100, 20)
        Me.KeyFilteredBox12.TabIndex = 148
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
        'KeyFilteredBox11
        '
        Me.KeyFilteredBox11.Location = New System.Drawing.Point(736, 82)
        Me.KeyFilteredBox11.Name = "KeyFilteredBox11"
        Me.KeyFilteredBox11.Size = New System.Drawing.Size(100, 20)
        Me.KeyFilteredBox11.TabIndex = 150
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
        'KeyFilteredBox9
        '
        Me.KeyFilteredBox9.Location = New System.Drawing.Point(736, 106)
        Me.KeyFilteredBox9.Name = "KeyFilteredBox9"
        Me.KeyFilteredBox9.Size = New System.Drawing.Size(100, 20)
        Me.KeyFilteredBox9.TabIndex = 152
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
        'KeyFilteredBox7
        '
        Me.KeyFilteredBox7.Location = New System.Drawing.Point(736, 130)
        Me.KeyFilteredBox7.Name = "KeyFilteredBox7"
        Me.KeyFilteredBox7.Size = New System.Drawing.Size(100, 20)
        Me.KeyFilteredBox7.TabIndex = 154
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
        'KeyFilteredBox6
        '
        Me.KeyFilteredBox6.Location = New System.Drawing.Point(736, 154)
        Me.KeyFilteredBox6.Name = "KeyFilteredBox6"
        Me.KeyFilteredBox6.Size = New System.Drawing.Size(100, 20)
        Me.KeyFilteredBox6.TabIndex = 156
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
        'KeyFilteredBox8
        '
        Me.KeyFilteredBox8.Location = New System.Drawing.Point(736, 178)
        Me.KeyFilteredBox8.Name = "KeyFilteredBox8"
        Me.KeyFilteredBox8.Size = New System.Drawing.Size(100, 20)
        Me.KeyFilteredBox8.TabIndex = 158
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
        'KeyFilteredBox26
        '
        Me.KeyFilteredBox26.Location = New System.Drawing.Point(736, 202)
        Me.KeyFilteredBox26.Name = "KeyFilteredBox26"
        Me.KeyFilteredBox26.Size = New System.Drawing.Size(100, 20)
        Me.KeyFilteredBox26.TabIndex = 160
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
        'KeyFilteredBox10
        '
        Me.KeyFilteredBox10.Location = New System.Drawing.Point(736, 226)
        Me.KeyFilteredBox10.Name = "KeyFilteredBox10"
        Me.KeyFilteredBox10.Size = New System.Drawing.Size(100, 20)
        Me.KeyFilteredBox10.TabIndex = 162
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
        'KeyFilteredBox28
        '
        Me.KeyFilteredBox28.Location = New System.Drawing.Point(736, 250)
        Me.KeyFilteredBox28.Name = "KeyFilteredBox28"
        Me.KeyFilteredBox28.Size = New System.Drawing.Size(100, 20)
        Me.KeyFilteredBox28.TabIndex = 164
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
        'KeyFilteredBox14
        '
        Me.KeyFilteredBox14.Location = New System.Drawing.Point(736, 274)
        Me.KeyFilteredBox14.Name = "KeyFilteredBox14"
        Me.KeyFilteredBox14.Size = New System.Drawing.Size(100, 20)
        Me.KeyFilteredBox14.TabIndex = 166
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
        'KeyFilteredBox16
        '
        Me.KeyFilteredBox16.Location = New System.Drawing.Point(736, 298)
        Me.KeyFilteredBox16.Name = "KeyFilteredBox16"
        Me.KeyFilteredBox16.Size = New System.Drawing.Size(100, 20)
        Me.KeyFilteredBox16.TabIndex = 168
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
        'KeyFilteredBox4
        '
        Me.KeyFilteredBox4.Location = New System.Drawing.Point(736, 322)
        Me.KeyFilteredBox4.Name = "KeyFilteredBox4"
        Me.KeyFilteredBox4.Size = New System.Drawing.Size(100, 20)
        Me.KeyFilteredBox4.TabIndex = 170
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
        'KeyFilteredBox20
        '
        Me.KeyFilteredBox20.Location = New System.Drawing.Point(736, 346)
        Me.KeyFilteredBox20.Name = "KeyFilteredBox20"
        Me.KeyFilteredBox20.Size = New System.Drawing.Size(100, 20)
        Me.KeyFilteredBox20.TabIndex = 172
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
        'KeyFilteredBox23
        '
        Me.KeyFilteredBox23.Location = New System.Drawing.Point(736, 370)
        Me.KeyFilteredBox23.Name = "KeyFilteredBox23"
        Me.KeyFilteredBox23.Size = New System.Drawing.Size(100, 20)
        Me.KeyFilteredBox23.TabIndex = 174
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
        'KeyFilteredBox31
        '
        Me.KeyFilteredBox31.Location = New System.Drawing.Point(736, 394)
        Me.KeyFilteredBox31.Name = "KeyFilteredBox31"
        Me.KeyFilteredBox31.Size = New System.Drawing.Size(100, 20)
        Me.KeyFilteredBox31.TabIndex = 176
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
        'KeyFilteredBox13
        '
        Me.KeyFilteredBox13.Location = New System.Drawing.Point(736, 418)
        Me.KeyFilteredBox13.Name = "KeyFilteredBox13"
        Me.KeyFilteredBox13.Size = New System.Drawing.Size(100, 20)
        Me.KeyFilteredBox13.TabIndex = 178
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
        'InputBox082
        '
        Me.InputBox082.Location = New System.Drawing.Point(906, 58)
        Me.InputBox082.Name = "InputBox082"
        Me.InputBox082.Size = New System.Drawing.Size(100, 20)
        Me.InputBox082.TabIndex = 183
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
        'InputBox072
        '
        Me.InputBox072.Location = New System.Drawing.Point(906, 82)
        Me.InputBox072.Name = "InputBox072"
        Me.InputBox072.Size = New System.Drawing.Size(100, 20)
        Me.InputBox072.TabIndex = 185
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
        'InputBox052
        '
        Me.InputBox052.Location = New System.Drawing.Point(906, 106)
        Me.InputBox052.Name = "InputBox052"
        Me.InputBox052.Size = New System.Drawing.Size(100, 20)
        Me.InputBox052.TabIndex = 187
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
        'InputBox032
        '
        Me.InputBox032.Location = New System.Drawing.Point(906, 130)
        Me.InputBox032.Name = "InputBox032"
        Me.InputBox032.Size = New System.Drawing.Size(100, 20)
        Me.InputBox032.TabIndex = 189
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
        'KeyFilteredBox3
        '
        Me.KeyFilteredBox3.Location = New System.Drawing.Point(906, 154)
        Me.KeyFilteredBox3.Name = "KeyFilteredBox3"
        Me.KeyFilteredBox3.Size = New System.Drawing.Size(100, 20)
        Me.KeyFilteredBox3.TabIndex = 191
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
        'KeyFilteredBox2
        '
        Me.KeyFilteredBox2.Location = New System.Drawing.Point(906, 178)
        Me.KeyFilteredBox2.Name = "KeyFilteredBox2"
        Me.KeyFilteredBox2.Size = New System.Drawing.Size(100, 20)
        Me.KeyFilteredBox2.TabIndex = 193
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
        'KeyFilteredBox24
        '
        Me.KeyFilteredBox24.Location = New System.Drawing.Point(906, 202)
        Me.KeyFilteredBox24.Name = "KeyFilteredBox24"
        Me.KeyFilteredBox24.Size = New System.Drawing.Size(100, 20)
        Me.KeyFilteredBox24.TabIndex = 195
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
        'InputBox152
        '
        Me.InputBox152.Location = New System.Drawing.Point(906, 226)
        Me.InputBox152.Name = "InputBox152"
        Me.InputBox152.Size = New System.Drawing.Size(100, 20)
        Me.InputBox152.TabIndex = 197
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
        'KeyFilteredBox27
        '
        Me.KeyFilteredBox27.Location = New System.Drawing.Point(906, 250)
        Me.KeyFilteredBox27.Name = "KeyFilteredBox27"
        Me.KeyFilteredBox27.Size = New System.Drawing.Size(100, 20)
        Me.KeyFilteredBox27.TabIndex = 199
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
        'InputBox112
        '
        Me.InputBox112.Location = New System.Drawing.Point(906, 274)
        Me.InputBox112.Name = "InputBox112"
        Me.InputBox112.Size = New System.Drawing.Size(100, 20)
        Me.InputBox112.TabIndex = 201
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
        'KeyFilteredBox17
        '
        Me.KeyFilteredBox17.Location = New System.Drawing.Point(906, 298)
        Me.KeyFilteredBox17.Name = "KeyFilteredBox17"
        Me.KeyFilteredBox17.Size = New System.Drawing.Size(100, 20)
        Me.KeyFilteredBox17.TabIndex = 203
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
        'KeyFilteredBox5
        '
        Me.KeyFilteredBox5.Location = New System.Drawing.Point(906, 322)
        Me.KeyFilteredBox5.Name = "KeyFilteredBox5"
        Me.KeyFilteredBox5.Size = New System.Drawing.Size(100, 20)
        Me.KeyFilteredBox5.TabIndex = 205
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
        'KeyFilteredBox18
        '
        Me.KeyFilteredBox18.Location = New System.Drawing.Point(906, 346)
        Me.KeyFilteredBox18.Name = "KeyFilteredBox18"
        Me.KeyFilteredBox18.Size = New System.Drawing.Size(100, 20)
        Me.KeyFilteredBox18.TabIndex = 207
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
        'KeyFilteredBox21
        '
        Me.KeyFilteredBox21.Location = New System.Drawing.Point(906, 370)
        Me.KeyFilteredBox21.Name = "KeyFilteredBox21"
        Me.KeyFilteredBox21.Size = New System.Drawing.Size(100, 20)
        Me.KeyFilteredBox21.TabIndex = 209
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
        'KeyFilteredBox29
        '
        Me.KeyFilteredBox29.Location = New System.Drawing.Point(906, 394)
        Me.KeyFilteredBox29.Name = "KeyFilteredBox29"
        Me.KeyFilteredBox29.Size = New System.Drawing.Size(100, 20)
        Me.KeyFilteredBox29.TabIndex = 211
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
        'InputBox122
        '
        Me.InputBox122.Location = New System.Drawing.Point(906, 418)
        Me.InputBox122.Name = "InputBox122"
        Me.InputBox122.Size = New System.Drawing.Size(100, 20)
        Me.InputBox122.TabIndex = 213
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
        'GetInputBox03
        '
        Me.GetInputBox03.Location = New System.Drawing.Point(56, 58)
        Me.GetInputBox03.Name = "GetInputBox03"
        Me.GetInputBox03.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox03.TabIndex = 218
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
        'GetInputBox02
        '
        Me.GetInputBox02.Location = New System.Drawing.Point(56, 82)
        Me.GetInputBox02.Name = "GetInputBox02"
        Me.GetInputBox02.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox02.TabIndex = 220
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
        'GetInputBox06
        '
        Me.GetInputBox06.Location = New System.Drawing.Point(56, 106)
        Me.GetInputBox06.Name = "GetInputBox06"
        Me.GetInputBox06.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox06.TabIndex = 222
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
        'GetInputBox05
        '
        Me.GetInputBox05.Location = New System.Drawing.Point(56, 130)
        Me.GetInputBox05.Name = "GetInputBox05"
        Me.GetInputBox05.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox05.TabIndex = 224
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
        'GetInputBox10
        '
        Me.GetInputBox10.Location = New System.Drawing.Point(56, 154)
        Me.GetInputBox10.Name = "GetInputBox10"
        Me.GetInputBox10.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox10.TabIndex = 226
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
        'GetInputBox09
        '
        Me.GetInputBox09.Location = New System.Drawing.Point(56, 178)
        Me.GetInputBox09.Name = "GetInputBox09"
        Me.GetInputBox09.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox09.TabIndex = 228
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
        'GetInputBox12
        '
        Me.GetInputBox12.Location = New System.Drawing.Point(56, 202)
        Me.GetInputBox12.Name = "GetInputBox12"
        Me.GetInputBox12.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox12.TabIndex = 230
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
        'GetInputBox11
        '
        Me.GetInputBox11.Location = New System.Drawing.Point(56, 226)
        Me.GetInputBox11.Name = "GetInputBox11"
        Me.GetInputBox11.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox11.TabIndex = 232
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
        'GetInputBox08
        '
        Me.GetInputBox08.Location = New System.Drawing.Point(56, 250)
        Me.GetInputBox08.Name = "GetInputBox08"
        Me.GetInputBox08.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox08.TabIndex = 234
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
        'GetInputBox07
        '
        Me.GetInputBox07.Location = New System.Drawing.Point(56, 274)
        Me.GetInputBox07.Name = "GetInputBox07"
        Me.GetInputBox07.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox07.TabIndex = 236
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
        'GetInputBox01
        '
        Me.GetInputBox01.Location = New System.Drawing.Point(56, 298)
        Me.GetInputBox01.Name = "GetInputBox01"
        Me.GetInputBox01.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox01.TabIndex = 238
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
        'GetInputBox04
        '
        Me.GetInputBox04.Location = New System.Drawing.Point(56, 322)
        Me.GetInputBox04.Name = "GetInputBox04"
        Me.GetInputBox04.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox04.TabIndex = 240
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
        'GetInputBox202
        '
        Me.GetInputBox202.Location = New System.Drawing.Point(226, 58)
        Me.GetInputBox202.Name = "GetInputBox202"
        Me.GetInputBox202.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox202.TabIndex = 245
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
        'GetInputBox192
        '
        Me.GetInputBox192.Location = New System.Drawing.Point(226, 82)
        Me.GetInputBox192.Name = "GetInputBox192"
        Me.GetInputBox192.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox192.TabIndex = 247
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
        'GetInputBox232
        '
        Me.GetInputBox232.Location = New System.Drawing.Point(226, 106)
        Me.GetInputBox232.Name = "GetInputBox232"
        Me.GetInputBox232.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox232.TabIndex = 249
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
        'GetInputBox222
        '
        Me.GetInputBox222.Location = New System.Drawing.Point(226, 130)
        Me.GetInputBox222.Name = "GetInputBox222"
        Me.GetInputBox222.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox222.TabIndex = 251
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
        'GetInputBox272
        '
        Me.GetInputBox272.Location = New System.Drawing.Point(226, 154)
        Me.GetInputBox272.Name = "GetInputBox272"
        Me.GetInputBox272.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox272.TabIndex = 253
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
        'GetInputBox262
        '
        Me.GetInputBox262.Location = New System.Drawing.Point(226, 178)
        Me.GetInputBox262.Name = "GetInputBox262"
        Me.GetInputBox262.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox262.TabIndex = 255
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
        'GetInputBox292
        '
        Me.GetInputBox292.Location = New System.Drawing.Point(226, 202)
        Me.GetInputBox292.Name = "GetInputBox292"
        Me.GetInputBox292.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox292.TabIndex = 257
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
        'GetInputBox282
        '
        Me.GetInputBox282.Location = New System.Drawing.Point(226, 226)
        Me.GetInputBox282.Name = "GetInputBox282"
        Me.GetInputBox282.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox282.TabIndex = 259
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
        'GetInputBox252
        '
        Me.GetInputBox252.Location = New System.Drawing.Point(226, 250)
        Me.GetInputBox252.Name = "GetInputBox252"
        Me.GetInputBox252.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox252.TabIndex = 261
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
        'GetInputBox24
        '
        Me.GetInputBox24.Location = New System.Drawing.Point(226, 274)
        Me.GetInputBox24.Name = "GetInputBox24"
        Me.GetInputBox24.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox24.TabIndex = 263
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
        'GetInputBox182
        '
        Me.GetInputBox182.Location = New System.Drawing.Point(226, 298)
        Me.GetInputBox182.Name = "GetInputBox182"
        Me.GetInputBox182.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox182.TabIndex = 265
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
        'GetInputBox212
        '
        Me.GetInputBox212.Location = New System.Drawing.Point(226, 322)
        Me.GetInputBox212.Name = "GetInputBox212"
        Me.GetInputBox212.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox212.TabIndex = 267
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
        'GetInputBox082
        '
        Me.GetInputBox082.Location = New System.Drawing.Point(396, 58)
        Me.GetInputBox082.Name = "GetInputBox082"
        Me.GetInputBox082.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox082.TabIndex = 272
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
        'GetInputBox072
        '
        Me.GetInputBox072.Location = New System.Drawing.Point(396, 82)
        Me.GetInputBox072.Name = "GetInputBox072"
        Me.GetInputBox072.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox072.TabIndex = 274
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
        'GetInputBox112
        '
        Me.GetInputBox112.Location = New System.Drawing.Point(396, 106)
        Me.GetInputBox112.Name = "GetInputBox112"
        Me.GetInputBox112.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox112.TabIndex = 276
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
        'GetInputBox102
        '
        Me.GetInputBox102.Location = New System.Drawing.Point(396, 130)
        Me.GetInputBox102.Name = "GetInputBox102"
        Me.GetInputBox102.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox102.TabIndex = 278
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
        'GetInputBox15
        '
        Me.GetInputBox15.Location = New System.Drawing.Point(396, 154)
        Me.GetInputBox15.Name = "GetInputBox15"
        Me.GetInputBox15.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox15.TabIndex = 280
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
        'GetInputBox142
        '
        Me.GetInputBox142.Location = New System.Drawing.Point(396, 178)
        Me.GetInputBox142.Name = "GetInputBox142"
        Me.GetInputBox142.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox142.TabIndex = 282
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
        'GetInputBox172
        '
        Me.GetInputBox172.Location = New System.Drawing.Point(396, 202)
        Me.GetInputBox172.Name = "GetInputBox172"
        Me.GetInputBox172.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox172.TabIndex = 284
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
        'GetInputBox16
        '
        Me.GetInputBox16.Location = New System.Drawing.Point(396, 226)
        Me.GetInputBox16.Name = "GetInputBox16"
        Me.GetInputBox16.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox16.TabIndex = 286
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
        'GetInputBox13
        '
        Me.GetInputBox13.Location = New System.Drawing.Point(396, 250)
        Me.GetInputBox13.Name = "GetInputBox13"
        Me.GetInputBox13.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox13.TabIndex = 288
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
        'GetInputBox122
        '
        Me.GetInputBox122.Location = New System.Drawing.Point(396, 274)
        Me.GetInputBox122.Name = "GetInputBox122"
        Me.GetInputBox122.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox122.TabIndex = 290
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
        'GetInputBox062
        '
        Me.GetInputBox062.Location = New System.Drawing.Point(396, 298)
        Me.GetInputBox062.Name = "GetInputBox062"
        Me.GetInputBox062.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox062.TabIndex = 292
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
        'GetInputBox092
        '
        Me.GetInputBox092.Location = New System.Drawing.Point(396, 322)
        Me.GetInputBox092.Name = "GetInputBox092"
        Me.GetInputBox092.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox092.TabIndex = 294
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
        'GetInputBox39
        '
        Me.GetInputBox39.Location = New System.Drawing.Point(566, 58)
        Me.GetInputBox39.Name = "GetInputBox39"
        Me.GetInputBox39.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox39.TabIndex = 299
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
        'GetInputBox38
        '
        Me.GetInputBox38.Location = New System.Drawing.Point(566, 82)
        Me.GetInputBox38.Name = "GetInputBox38"
        Me.GetInputBox38.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox38.TabIndex = 301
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
        'GetInputBox42
        '
        Me.GetInputBox42.Location = New System.Drawing.Point(566, 106)
        Me.GetInputBox42.Name = "GetInputBox42"
        Me.GetInputBox42.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox42.TabIndex = 303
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
        'GetInputBox41
        '
        Me.GetInputBox41.Location = New System.Drawing.Point(566, 130)
        Me.GetInputBox41.Name = "GetInputBox41"
        Me.GetInputBox41.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox41.TabIndex = 305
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
        'GetInputBox032
        '
        Me.GetInputBox032.Location = New System.Drawing.Point(566, 154)
        Me.GetInputBox032.Name = "GetInputBox032"
        Me.GetInputBox032.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox032.TabIndex = 307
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
        'GetInputBox022
        '
        Me.GetInputBox022.Location = New System.Drawing.Point(566, 178)
        Me.GetInputBox022.Name = "GetInputBox022"
        Me.GetInputBox022.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox022.TabIndex = 309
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
        'GetInputBox052
        '
        Me.GetInputBox052.Location = New System.Drawing.Point(566, 202)
        Me.GetInputBox052.Name = "GetInputBox052"
        Me.GetInputBox052.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox052.TabIndex = 311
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
        'GetInputBox042
        '
        Me.GetInputBox042.Location = New System.Drawing.Point(566, 226)
        Me.GetInputBox042.Name = "GetInputBox042"
        Me.GetInputBox042.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox042.TabIndex = 313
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
        'GetInputBox44
        '
        Me.GetInputBox44.Location = New System.Drawing.Point(566, 250)
        Me.GetInputBox44.Name = "GetInputBox44"
        Me.GetInputBox44.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox44.TabIndex = 315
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
        'GetInputBox43
        '
        Me.GetInputBox43.Location = New System.Drawing.Point(566, 274)
        Me.GetInputBox43.Name = "GetInputBox43"
        Me.GetInputBox43.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox43.TabIndex = 317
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
        'GetInputBox37
        '
        Me.GetInputBox37.Location = New System.Drawing.Point(566, 298)
        Me.GetInputBox37.Name = "GetInputBox37"
        Me.GetInputBox37.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox37.TabIndex = 319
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
        'GetInputBox40
        '
        Me.GetInputBox40.Location = New System.Drawing.Point(566, 322)
        Me.GetInputBox40.Name = "GetInputBox40"
        Me.GetInputBox40.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox40.TabIndex = 321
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
        'GetInputBox52
        '
        Me.GetInputBox52.Location = New System.Drawing.Point(736, 58)
        Me.GetInputBox52.Name = "GetInputBox52"
        Me.GetInputBox52.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox52.TabIndex = 326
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
        'GetInputBox14
        '
        Me.GetInputBox14.Location = New System.Drawing.Point(736, 82)
        Me.GetInputBox14.Name = "GetInputBox14"
        Me.GetInputBox14.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox14.TabIndex = 328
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
        'GetInputBox18
        '
        Me.GetInputBox18.Location = New System.Drawing.Point(736, 106)
        Me.GetInputBox18.Name = "GetInputBox18"
        Me.GetInputBox18.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox18.TabIndex = 330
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
        'GetInputBox17
        '
        Me.GetInputBox17.Location = New System.Drawing.Point(736, 130)
        Me.GetInputBox17.Name = "GetInputBox17"
        Me.GetInputBox17.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox17.TabIndex = 332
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
        'GetInputBox22
        '
        Me.GetInputBox22.Location = New System.Drawing.Point(736, 154)
        Me.GetInputBox22.Name = "GetInputBox22"
        Me.GetInputBox22.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox22.TabIndex = 334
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
        'GetInputBox21
        '
        Me.GetInputBox21.Location = New System.Drawing.Point(736, 178)
        Me.GetInputBox21.Name = "GetInputBox21"
        Me.GetInputBox21.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox21.TabIndex = 336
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
        'GetInputBox50
        '
        Me.GetInputBox50.Location = New System.Drawing.Point(736, 202)
        Me.GetInputBox50.Name = "GetInputBox50"
        Me.GetInputBox50.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox50.TabIndex = 338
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
        'GetInputBox23
        '
        Me.GetInputBox23.Location = New System.Drawing.Point(736, 226)
        Me.GetInputBox23.Name = "GetInputBox23"
        Me.GetInputBox23.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox23.TabIndex = 340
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
        'GetInputBox20
        '
        Me.GetInputBox20.Location = New System.Drawing.Point(736, 250)
        Me.GetInputBox20.Name = "GetInputBox20"
        Me.GetInputBox20.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox20.TabIndex = 342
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
        'GetInputBox19
        '
        Me.GetInputBox19.Location = New System.Drawing.Point(736, 274)
        Me.GetInputBox19.Name = "GetInputBox19"
        Me.GetInputBox19.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox19.TabIndex = 344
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
        'GetInputBox53
        '
        Me.GetInputBox53.Location = New System.Drawing.Point(736, 298)
        Me.GetInputBox53.Name = "GetInputBox53"
        Me.GetInputBox53.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox53.TabIndex = 346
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
        'GetInputBox51
        '
        Me.GetInputBox51.Location = New System.Drawing.Point(736, 322)
        Me.GetInputBox51.Name = "GetInputBox51"
        Me.GetInputBox51.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox51.TabIndex = 348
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
        'GetInputBox27
        '
        Me.GetInputBox27.Location = New System.Drawing.Point(906, 58)
        Me.GetInputBox27.Name = "GetInputBox27"
        Me.GetInputBox27.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox27.TabIndex = 353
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
        'GetInputBox26
        '
        Me.GetInputBox26.Location = New System.Drawing.Point(906, 82)
        Me.GetInputBox26.Name = "GetInputBox26"
        Me.GetInputBox26.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox26.TabIndex = 355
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
        'GetInputBox30
        '
        Me.GetInputBox30.Location = New System.Drawing.Point(906, 106)
        Me.GetInputBox30.Name = "GetInputBox30"
        Me.GetInputBox30.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox30.TabIndex = 357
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
        'GetInputBox29
        '
        Me.GetInputBox29.Location = New System.Drawing.Point(906, 130)
        Me.GetInputBox29.Name = "GetInputBox29"
        Me.GetInputBox29.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox29.TabIndex = 359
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
        'GetInputBox34
        '
        Me.GetInputBox34.Location = New System.Drawing.Point(906, 154)
        Me.GetInputBox34.Name = "GetInputBox34"
        Me.GetInputBox34.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox34.TabIndex = 361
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
        'GetInputBox33
        '
        Me.GetInputBox33.Location = New System.Drawing.Point(906, 178)
        Me.GetInputBox33.Name = "GetInputBox33"
        Me.GetInputBox33.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox33.TabIndex = 363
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
        'GetInputBox36
        '
        Me.GetInputBox36.Location = New System.Drawing.Point(906, 202)
        Me.GetInputBox36.Name = "GetInputBox36"
        Me.GetInputBox36.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox36.TabIndex = 365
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
        'GetInputBox35
        '
        Me.GetInputBox35.Location = New System.Drawing.Point(906, 226)
        Me.GetInputBox35.Name = "GetInputBox35"
        Me.GetInputBox35.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox35.TabIndex = 367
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
        'GetInputBox32
        '
        Me.GetInputBox32.Location = New System.Drawing.Point(906, 250)
        Me.GetInputBox32.Name = "GetInputBox32"
        Me.GetInputBox32.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox32.TabIndex = 369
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
        'GetInputBox31
        '
        Me.GetInputBox31.Location = New System.Drawing.Point(906, 274)
        Me.GetInputBox31.Name = "GetInputBox31"
        Me.GetInputBox31.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox31.TabIndex = 371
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
        'GetInputBox25
        '
        Me.GetInputBox25.Location = New System.Drawing.Point(906, 298)
        Me.GetInputBox25.Name = "GetInputBox25"
        Me.GetInputBox25.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox25.TabIndex = 373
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
        'GetInputBox28
        '
        Me.GetInputBox28.Location = New System.Drawing.Point(906, 322)
        Me.GetInputBox28.Name = "GetInputBox28"
        Me.GetInputBox28.Size = New System.Drawing.Size(100, 20)
        Me.GetInputBox28.TabIndex = 375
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
        'ChangeWatchedBox1
        '
        Me.ChangeWatchedBox1.Location = New System.Drawing.Point(176, 504)
        Me.ChangeWatchedBox1.Name = "ChangeWatchedBox1"
        Me.ChangeWatchedBox1.Size = New System.Drawing.Size(80, 20)
        Me.ChangeWatchedBox1.TabIndex = 378
        '
        'PlainBox4
        '
        Me.PlainBox4.Location = New System.Drawing.Point(262, 504)
        Me.PlainBox4.Name = "PlainBox4"
        Me.PlainBox4.Size = New System.Drawing.Size(80, 20)
        Me.PlainBox4.TabIndex = 379
        '
        'ChangeWatchedBox2
        '
        Me.ChangeWatchedBox2.Location = New System.Drawing.Point(176, 530)
        Me.ChangeWatchedBox2.Name = "ChangeWatchedBox2"
        Me.ChangeWatchedBox2.Size = New System.Drawing.Size(80, 20)
        Me.ChangeWatchedBox2.TabIndex = 380
        '
        'PlainBox5
        '
        Me.PlainBox5.Location = New System.Drawing.Point(262, 530)
        Me.PlainBox5.Name = "PlainBox5"
        Me.PlainBox5.Size = New System.Drawing.Size(80, 20)
        Me.PlainBox5.TabIndex = 381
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
