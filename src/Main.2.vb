Imports System.IO, System.Xml, Microsoft.Win32, Microsoft.VisualBasic.FileIO.FileSystem

Partial Public Class Main
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Each field here is WithEvents, so reassigning it unhooks Handles-bound methods from the old
    ''' control and hooks them to the new one. Assigning Nothing silently drops those handlers.
    ''' </summary>
    Friend WithEvents PlainBox1 As System.Windows.Forms.TextBox

    Friend WithEvents GetInputBox44 As System.Windows.Forms.TextBox

    Friend WithEvents GetInputBox43 As System.Windows.Forms.TextBox

    Friend WithEvents GetInputBox37 As System.Windows.Forms.TextBox

    Friend WithEvents GetInputBox40 As System.Windows.Forms.TextBox

    Friend WithEvents GetInputBox082 As System.Windows.Forms.TextBox

    Friend WithEvents GetInputBox072 As System.Windows.Forms.TextBox

    Friend WithEvents GetInputBox112 As System.Windows.Forms.TextBox

    Friend WithEvents GetInputBox102 As System.Windows.Forms.TextBox

    Friend WithEvents GetInputBox15 As System.Windows.Forms.TextBox

    Friend WithEvents GetInputBox142 As System.Windows.Forms.TextBox

    Friend WithEvents GetInputBox172 As System.Windows.Forms.TextBox

    Friend WithEvents GetInputBox16 As System.Windows.Forms.TextBox

    Friend WithEvents GetInputBox13 As System.Windows.Forms.TextBox

    Friend WithEvents GetInputBox122 As System.Windows.Forms.TextBox

    Friend WithEvents GetInputBox062 As System.Windows.Forms.TextBox

    Friend WithEvents GetInputBox092 As System.Windows.Forms.TextBox

    Friend WithEvents GetInputBox202 As System.Windows.Forms.TextBox

    Friend WithEvents GetInputBox192 As System.Windows.Forms.TextBox

    Friend WithEvents GetInputBox232 As System.Windows.Forms.TextBox

    Friend WithEvents GetInputBox222 As System.Windows.Forms.TextBox

    Friend WithEvents GetInputBox272 As System.Windows.Forms.TextBox

    Friend WithEvents GetInputBox262 As System.Windows.Forms.TextBox

    Friend WithEvents GetInputBox292 As System.Windows.Forms.TextBox

    Friend WithEvents GetInputBox282 As System.Windows.Forms.TextBox

    Friend WithEvents GetInputBox252 As System.Windows.Forms.TextBox

    Friend WithEvents GetInputBox24 As System.Windows.Forms.TextBox

    Friend WithEvents GetInputBox182 As System.Windows.Forms.TextBox

    Friend WithEvents GetInputBox212 As System.Windows.Forms.TextBox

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
    Friend WithEvents GetComboBox01 As System.Windows.Forms.ComboBox
    Friend WithEvents GetInputBox302 As System.Windows.Forms.TextBox
    Friend WithEvents GetComboBox05 As System.Windows.Forms.ComboBox
    Friend WithEvents GetComboBox06 As System.Windows.Forms.ComboBox
    Friend WithEvents GetInputBox352 As System.Windows.Forms.TextBox
    Friend WithEvents GetInputBox342 As System.Windows.Forms.TextBox
    Friend WithEvents GetInputBox312 As System.Windows.Forms.TextBox
    Friend WithEvents GetComboBox04 As System.Windows.Forms.ComboBox
    Friend WithEvents GetInputBox332 As System.Windows.Forms.TextBox
    Friend WithEvents GetInputBox372 As System.Windows.Forms.TextBox
    Friend WithEvents GetComboBox02 As System.Windows.Forms.ComboBox
    Friend WithEvents GetComboBox03 As System.Windows.Forms.ComboBox
    Friend WithEvents GetInputBox322 As System.Windows.Forms.TextBox
    Friend WithEvents GetInputBox402 As System.Windows.Forms.TextBox
    Friend WithEvents GetInputBox392 As System.Windows.Forms.TextBox
    Friend WithEvents GetInputBox382 As System.Windows.Forms.TextBox
    Friend WithEvents GetInputBox362 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox17 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox03 As System.Windows.Forms.TextBox
    Friend WithEvents GetInputBox47 As System.Windows.Forms.TextBox
    Friend WithEvents GetInputBox46 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox022 As System.Windows.Forms.TextBox
    Friend WithEvents GetComboBox10 As System.Windows.Forms.ComboBox
    Friend WithEvents GetComboBox07 As System.Windows.Forms.ComboBox
    Friend WithEvents GetInputBox48 As System.Windows.Forms.TextBox
    Friend WithEvents GetInputBox45 As System.Windows.Forms.TextBox
    Friend WithEvents GetComboBox08 As System.Windows.Forms.ComboBox
    Friend WithEvents GetInputBox49 As System.Windows.Forms.TextBox
    Friend WithEvents GetInputBox412 As System.Windows.Forms.TextBox

End Class
