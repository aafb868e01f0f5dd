Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets Handles clauses in this class bind to these fields. Reassigning a field
    ''' moves those handlers from the old control to the new one. Until a control is assigned, each
    ''' field is Nothing, and reading its Text or SelectedItem throws NullReferenceException.
    ''' </summary>
    Friend WithEvents OptionsTextBox712 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' OptionsComboBox16, 28 and 29 share numbers with LayoutComboBox16, 28 and 29 below, but they
    ''' are separate controls. A handler bound to one set never fires for the other, and any value
    ''' shared between them has to be copied by code.
    ''' </summary>
    Friend WithEvents OptionsComboBox16 As System.Windows.Forms.ComboBox
    Friend WithEvents OptionsComboBox28 As System.Windows.Forms.ComboBox
    Friend WithEvents OptionsTextBox716 As System.Windows.Forms.TextBox
    Friend WithEvents OptionsComboBox29 As System.Windows.Forms.ComboBox
    Friend WithEvents OptionsTextBox752 As System.Windows.Forms.TextBox
    Friend WithEvents OptionsTextBox7696 As System.Windows.Forms.TextBox
    Friend WithEvents LayoutTextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents LayoutTextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents LayoutTextBox36 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' While no entry is chosen, a ComboBox reports SelectedIndex -1 and SelectedItem Nothing. Code
    ''' that reads these boxes has to allow for that before indexing into their Items.
    ''' </summary>
    Friend WithEvents LayoutComboBox0 As System.Windows.Forms.ComboBox
    Friend WithEvents LayoutComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents LayoutTextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents LayoutTextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents LayoutComboBox8 As System.Windows.Forms.ComboBox
    Friend WithEvents LayoutTextBox52 As System.Windows.Forms.TextBox
    Friend WithEvents LayoutTextBox56 As System.Windows.Forms.TextBox
    Friend WithEvents LayoutTextBox524 As System.Windows.Forms.TextBox
    Friend WithEvents LayoutComboBox16 As System.Windows.Forms.ComboBox
    Friend WithEvents LayoutComboBox28 As System.Windows.Forms.ComboBox
    Friend WithEvents LayoutTextBox528 As System.Windows.Forms.TextBox
    Friend WithEvents LayoutComboBox29 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' The labels are declared out of numeric order. Field order in a partial class has no effect
    ''' on the form: position, tab order and drawing order come from each control's own properties
    ''' and from the order of its parent's Controls collection.
    ''' </summary>
    Friend WithEvents label25 As System.Windows.Forms.Label
    Friend WithEvents label26 As System.Windows.Forms.Label
    Friend WithEvents label27 As System.Windows.Forms.Label
    Friend WithEvents label28 As System.Windows.Forms.Label
    ''' <summary>
    ''' Friend makes these controls reachable from any code in the same assembly, not only from this
    ''' form. Renaming or removing a field can therefore break callers outside this class as well as
    ''' every Handles clause that names it.
    ''' </summary>
    Friend WithEvents tabControl1 As System.Windows.Forms.TabControl
    ''' <summary>
    ''' tabPage1 and tabPage2 are fields apart from tabControl1. A page shows only once it is in
    ''' tabControl1.TabPages, and SelectedIndex is 0 for the first page added and 1 for the second.
    ''' </summary>
    Friend WithEvents tabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents tabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents label40 As System.Windows.Forms.Label
    Friend WithEvents label39 As System.Windows.Forms.Label
    Friend WithEvents label33 As System.Windows.Forms.Label
    Friend WithEvents label32 As System.Windows.Forms.Label
    Friend WithEvents label31 As System.Windows.Forms.Label
    Friend WithEvents label30 As System.Windows.Forms.Label
    Friend WithEvents label29 As System.Windows.Forms.Label
    Friend WithEvents label46 As System.Windows.Forms.Label
    Friend WithEvents label45 As System.Windows.Forms.Label
    Friend WithEvents label44 As System.Windows.Forms.Label
    Friend WithEvents label43 As System.Windows.Forms.Label
    Friend WithEvents label42 As System.Windows.Forms.Label
    Friend WithEvents label41 As System.Windows.Forms.Label
    Friend WithEvents label48 As System.Windows.Forms.Label
    Friend WithEvents label47 As System.Windows.Forms.Label
    Friend WithEvents label58 As System.Windows.Forms.Label
    Friend WithEvents label57 As System.Windows.Forms.Label
    Friend WithEvents label56 As System.Windows.Forms.Label
    Friend WithEvents label55 As System.Windows.Forms.Label
    Friend WithEvents label54 As System.Windows.Forms.Label
    Friend WithEvents label53 As System.Windows.Forms.Label
    Friend WithEvents label52 As System.Windows.Forms.Label
    Friend WithEvents label51 As System.Windows.Forms.Label
    Friend WithEvents label50 As System.Windows.Forms.Label
    Friend WithEvents label49 As System.Windows.Forms.Label
    Friend WithEvents label36 As System.Windows.Forms.Label
    Friend WithEvents label35 As System.Windows.Forms.Label
    Friend WithEvents label34 As System.Windows.Forms.Label
    Friend WithEvents label37 As System.Windows.Forms.Label
    Friend WithEvents label38 As System.Windows.Forms.Label
    Friend WithEvents label60 As System.Windows.Forms.Label
    Friend WithEvents label59 As System.Windows.Forms.Label
    ''' <summary>
    ''' In this class, the KeyPress filters that limit typing to digits, one minus and one period
    ''' are bound to the TableOne, TableTwo and TableThree boxes. They are not bound to these Layout
    ''' or Options boxes, so text typed here passes through unfiltered by them.
    ''' </summary>
    Friend WithEvents LayoutTextBox4016 As System.Windows.Forms.TextBox
    Friend WithEvents LayoutTextBox600 As System.Windows.Forms.TextBox
    Friend WithEvents LayoutTextBox548 As System.Windows.Forms.TextBox
    Friend WithEvents label63 As System.Windows.Forms.Label
    Friend WithEvents label62 As System.Windows.Forms.Label
    Friend WithEvents label61 As System.Windows.Forms.Label
    Friend WithEvents label70 As System.Windows.Forms.Label
    Friend WithEvents label71 As System.Windows.Forms.Label
    Friend WithEvents label72 As System.Windows.Forms.Label
    Friend WithEvents label73 As System.Windows.Forms.Label
    Friend WithEvents label74 As System.Windows.Forms.Label
    Friend WithEvents label75 As System.Windows.Forms.Label
    Friend WithEvents label69 As System.Windows.Forms.Label
    Friend WithEvents label68 As System.Windows.Forms.Label
    Friend WithEvents label67 As System.Windows.Forms.Label
    Friend WithEvents label66 As System.Windows.Forms.Label
    Friend WithEvents label65 As System.Windows.Forms.Label
    Friend WithEvents label64 As System.Windows.Forms.Label
    ''' <summary>
    ''' The two menu items below are separate WithEvents fields, so each can carry its own Click
    ''' handler even though both sit under this one drop-down button.
    ''' </summary>
    Friend WithEvents toolStripButton4 As System.Windows.Forms.ToolStripDropDownButton
    ''' <summary>
    ''' Clicking toolStripButton4 only opens its drop-down. A save item's Click fires only when that
    ''' item is picked, and only for that item, so picking one never runs the other's handler.
    ''' </summary>
    Friend WithEvents saveXFGValuesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents saveXRGValuesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
