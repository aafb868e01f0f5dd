Imports System.IO, System.Xml, Microsoft.Win32, Microsoft.VisualBasic.FileIO.FileSystem

Partial Public Class Main
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Each field here is WithEvents, so reassigning it unhooks Handles-bound methods from the old
    ''' control and hooks them to the new one. Assigning Nothing silently drops those handlers.
    ''' </summary>
    Friend WithEvents PlainBox1 As System.Windows.Forms.TextBox

    Friend WithEvents FourthGroupTextBox24 As System.Windows.Forms.TextBox

    Friend WithEvents FourthGroupTextBox36 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Keys typed into FourthGroupTextBox48 first pass through FourthGroupTextBox48_KeyPress, which
    ''' keeps digits, one ".", backspace and two special characters and cancels the rest.
    ''' </summary>
    Friend WithEvents FourthGroupTextBox48 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' FourthGroupTextBox52 is filtered the same way by FourthGroupTextBox52_KeyPress, so a new
    ''' name for this field has to appear in that handler's Handles clause as well.
    ''' </summary>
    Friend WithEvents FourthGroupTextBox52 As System.Windows.Forms.TextBox

    Friend WithEvents ThirdGroupTextBox0 As System.Windows.Forms.TextBox

    Friend WithEvents ThirdGroupTextBox4 As System.Windows.Forms.TextBox

    Friend WithEvents ThirdGroupTextBox10 As System.Windows.Forms.TextBox

    Friend WithEvents ThirdGroupTextBox11 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' ThirdGroupTextBox14_KeyPress filters this box. Its casts of sender read this box's own text
    ''' and caret for the "." test and the first special-character test.
    ''' </summary>
    Friend WithEvents ThirdGroupTextBox14 As System.Windows.Forms.TextBox

    Friend WithEvents ThirdGroupTextBox15 As System.Windows.Forms.TextBox

    Friend WithEvents ThirdGroupTextBox16 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' ThirdGroupTextBox20 gets the same numeric filter from ThirdGroupTextBox20_KeyPress, which
    ''' also casts sender to TextBox, so this field must stay a TextBox.
    ''' </summary>
    Friend WithEvents ThirdGroupTextBox20 As System.Windows.Forms.TextBox

    Friend WithEvents ThirdGroupTextBox24 As System.Windows.Forms.TextBox

    Friend WithEvents ThirdGroupTextBox36 As System.Windows.Forms.TextBox

    Friend WithEvents ThirdGroupTextBox40 As System.Windows.Forms.TextBox

    Friend WithEvents ThirdGroupTextBox52 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' The SecondGroup fields use the same suffix set as the ThirdGroup fields above: 0, 4, 10, 11,
    ''' 14, 15, 16, 20, 24, 36, 40 and 52, twelve in each group.
    ''' </summary>
    Friend WithEvents SecondGroupTextBox0 As System.Windows.Forms.TextBox

    Friend WithEvents SecondGroupTextBox4 As System.Windows.Forms.TextBox

    Friend WithEvents SecondGroupTextBox10 As System.Windows.Forms.TextBox

    Friend WithEvents SecondGroupTextBox11 As System.Windows.Forms.TextBox

    Friend WithEvents SecondGroupTextBox14 As System.Windows.Forms.TextBox

    Friend WithEvents SecondGroupTextBox15 As System.Windows.Forms.TextBox

    Friend WithEvents SecondGroupTextBox16 As System.Windows.Forms.TextBox

    Friend WithEvents SecondGroupTextBox20 As System.Windows.Forms.TextBox

    Friend WithEvents SecondGroupTextBox24 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' SecondGroupTextBox36_KeyPress filters this box. Its once-only test for the second special
    ''' character reads FirstGroupTextBox16 and not this box.
    ''' </summary>
    Friend WithEvents SecondGroupTextBox36 As System.Windows.Forms.TextBox

    Friend WithEvents SecondGroupTextBox40 As System.Windows.Forms.TextBox

    Friend WithEvents SecondGroupTextBox52 As System.Windows.Forms.TextBox

    Friend WithEvents toolStrip1 As System.Windows.Forms.ToolStrip

    ''' <summary>
    ''' ToolStripButton is a ToolStripItem and not a Control. It is never found in a form's Controls
    ''' collection and is reached through a ToolStrip's Items instead.
    ''' </summary>
    Friend WithEvents toolStripButton1 As System.Windows.Forms.ToolStripButton

    Friend WithEvents toolStripButton2 As System.Windows.Forms.ToolStripButton

    Friend WithEvents toolStripButton5 As System.Windows.Forms.ToolStripButton

#End Region

    ''' <summary>
    ''' These fields sit outside the designer region but are still WithEvents, so the same
    ''' reassignment rule applies. Because Main is partial, no other part of the class may declare a
    ''' field with one of these names. Renaming one breaks every Handles clause that names it.
    ''' </summary>
    Friend WithEvents SettingsComboBox0 As System.Windows.Forms.ComboBox
    Friend WithEvents SettingsTextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents SettingsComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents SettingsComboBox8 As System.Windows.Forms.ComboBox
    Friend WithEvents SettingsTextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents SettingsTextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents SettingsTextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents SettingsComboBox16 As System.Windows.Forms.ComboBox
    Friend WithEvents SettingsTextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents SettingsTextBox52 As System.Windows.Forms.TextBox
    Friend WithEvents SettingsComboBox28 As System.Windows.Forms.ComboBox
    Friend WithEvents SettingsComboBox29 As System.Windows.Forms.ComboBox
    Friend WithEvents SettingsTextBox56 As System.Windows.Forms.TextBox
    Friend WithEvents SettingsTextBox700 As System.Windows.Forms.TextBox
    Friend WithEvents SettingsTextBox712 As System.Windows.Forms.TextBox
    Friend WithEvents SettingsTextBox716 As System.Windows.Forms.TextBox
    Friend WithEvents SettingsTextBox752 As System.Windows.Forms.TextBox
    Friend WithEvents SettingsTextBox3168 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The Options and Settings fields share number suffixes: 24, 32, 36, 40, 44, 52, 56 and 700
    ''' appear in both. A search or rename by suffix alone will hit both sets.
    ''' </summary>
    Friend WithEvents OptionsTextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents OptionsTextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents OptionsTextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents OptionsTextBox40 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' OptionsComboBox0 and SettingsComboBox0 are separate fields with the same suffix. A Handles
    ''' clause must name the exact field whose events it wants.
    ''' </summary>
    Friend WithEvents OptionsComboBox0 As System.Windows.Forms.ComboBox
    Friend WithEvents OptionsComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents OptionsTextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents OptionsTextBox52 As System.Windows.Forms.TextBox
    Friend WithEvents OptionsComboBox8 As System.Windows.Forms.ComboBox
    Friend WithEvents OptionsTextBox56 As System.Windows.Forms.TextBox
    Friend WithEvents OptionsTextBox700 As System.Windows.Forms.TextBox

End Class
