Imports System.IO, System.Xml, Microsoft.Win32, Microsoft.VisualBasic.FileIO.FileSystem

Partial Public Class Main
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Each field here is WithEvents, so reassigning it unhooks Handles-bound methods from the old
    ''' control and hooks them to the new one. Assigning Nothing silently drops those handlers.
    ''' </summary>
    Friend WithEvents textBox44 As System.Windows.Forms.TextBox

    Friend WithEvents textBox45 As System.Windows.Forms.TextBox

    Friend WithEvents textBox46 As System.Windows.Forms.TextBox

    Friend WithEvents textBox47 As System.Windows.Forms.TextBox

    Friend WithEvents textBox48 As System.Windows.Forms.TextBox

    Friend WithEvents textBox25 As System.Windows.Forms.TextBox

    Friend WithEvents textBox26 As System.Windows.Forms.TextBox

    Friend WithEvents textBox27 As System.Windows.Forms.TextBox

    Friend WithEvents textBox28 As System.Windows.Forms.TextBox

    Friend WithEvents textBox29 As System.Windows.Forms.TextBox

    Friend WithEvents textBox30 As System.Windows.Forms.TextBox

    Friend WithEvents textBox31 As System.Windows.Forms.TextBox

    Friend WithEvents textBox32 As System.Windows.Forms.TextBox

    Friend WithEvents textBox33 As System.Windows.Forms.TextBox

    Friend WithEvents textBox34 As System.Windows.Forms.TextBox

    Friend WithEvents textBox35 As System.Windows.Forms.TextBox

    Friend WithEvents textBox36 As System.Windows.Forms.TextBox

    Friend WithEvents textBox13 As System.Windows.Forms.TextBox

    Friend WithEvents textBox14 As System.Windows.Forms.TextBox

    Friend WithEvents textBox15 As System.Windows.Forms.TextBox

    Friend WithEvents textBox16 As System.Windows.Forms.TextBox

    Friend WithEvents textBox17 As System.Windows.Forms.TextBox

    Friend WithEvents textBox18 As System.Windows.Forms.TextBox

    Friend WithEvents textBox19 As System.Windows.Forms.TextBox

    Friend WithEvents textBox20 As System.Windows.Forms.TextBox

    Friend WithEvents textBox21 As System.Windows.Forms.TextBox

    Friend WithEvents textBox22 As System.Windows.Forms.TextBox

    Friend WithEvents textBox23 As System.Windows.Forms.TextBox

    Friend WithEvents textBox24 As System.Windows.Forms.TextBox

    Friend WithEvents toolStrip1 As System.Windows.Forms.ToolStrip

    Friend WithEvents toolStripButton1 As System.Windows.Forms.ToolStripButton

    Friend WithEvents toolStripButton2 As System.Windows.Forms.ToolStripButton

    Friend WithEvents toolStripButton5 As System.Windows.Forms.ToolStripButton

#End Region

    ''' <summary>
    ''' These fields sit outside the designer region but are still WithEvents, so the same
    ''' reassignment rule applies. Because Main is partial, no other part of the class may declare a
    ''' field with one of these names. Renaming one breaks every Handles clause that names it.
    ''' </summary>
    Friend WithEvents comboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents textBox73 As System.Windows.Forms.TextBox
    Friend WithEvents comboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents comboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents textBox74 As System.Windows.Forms.TextBox
    Friend WithEvents textBox75 As System.Windows.Forms.TextBox
    Friend WithEvents textBox76 As System.Windows.Forms.TextBox
    Friend WithEvents comboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents textBox77 As System.Windows.Forms.TextBox
    Friend WithEvents textBox78 As System.Windows.Forms.TextBox
    Friend WithEvents comboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents comboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents textBox79 As System.Windows.Forms.TextBox
    Friend WithEvents textBox80 As System.Windows.Forms.TextBox
    Friend WithEvents textBox81 As System.Windows.Forms.TextBox
    Friend WithEvents textBox82 As System.Windows.Forms.TextBox
    Friend WithEvents textBox83 As System.Windows.Forms.TextBox
    Friend WithEvents textBox84 As System.Windows.Forms.TextBox
    Friend WithEvents textBox85 As System.Windows.Forms.TextBox
    Friend WithEvents textBox86 As System.Windows.Forms.TextBox
    Friend WithEvents textBox87 As System.Windows.Forms.TextBox
    Friend WithEvents textBox88 As System.Windows.Forms.TextBox
    Friend WithEvents comboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents comboBox8 As System.Windows.Forms.ComboBox
    Friend WithEvents textBox89 As System.Windows.Forms.TextBox
    Friend WithEvents textBox90 As System.Windows.Forms.TextBox
    Friend WithEvents comboBox9 As System.Windows.Forms.ComboBox
    Friend WithEvents textBox91 As System.Windows.Forms.TextBox
    Friend WithEvents textBox92 As System.Windows.Forms.TextBox

End Class
