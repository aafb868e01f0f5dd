Partial Class Main
    Inherits System.Windows.Forms.Form

#Region "Controls"
    Friend WithEvents _label1 As Label
    Friend WithEvents _textBox12 As TextBox
    Friend WithEvents _textBox11 As TextBox
    Friend WithEvents _textBox10 As TextBox
    Friend WithEvents _textBox9 As TextBox
    Friend WithEvents _textBox8 As TextBox
    Friend WithEvents _textBox7 As TextBox
    Friend WithEvents _textBox6 As TextBox
    Friend WithEvents _textBox5 As TextBox
    Friend WithEvents _textBox4 As TextBox
    Friend WithEvents _textBox3 As TextBox
    Friend WithEvents _textBox2 As TextBox
    Friend WithEvents _textBox1 As TextBox
    Friend WithEvents _label12 As Label
    Friend WithEvents _label11 As Label
    Friend WithEvents _label10 As Label
    Friend WithEvents _label9 As Label
    Friend WithEvents _label8 As Label
    Friend WithEvents _label7 As Label
    Friend WithEvents _label6 As Label
    Friend WithEvents _label5 As Label
    Friend WithEvents _label4 As Label
    Friend WithEvents _label3 As Label
    Friend WithEvents _label2 As Label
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
    Friend WithEvents _textBox61 As TextBox
    Friend WithEvents _textBox62 As TextBox
    Friend WithEvents _textBox63 As TextBox
    Friend WithEvents _textBox64 As TextBox
    Friend WithEvents _textBox65 As TextBox
    Friend WithEvents _textBox66 As TextBox
    Friend WithEvents _textBox67 As TextBox
    Friend WithEvents _textBox68 As TextBox
    Friend WithEvents _textBox69 As TextBox
    Friend WithEvents _textBox70 As TextBox
    Friend WithEvents _textBox71 As TextBox
    Friend WithEvents _textBox72 As TextBox
    Friend WithEvents _textBox49 As TextBox
    Friend WithEvents _textBox50 As TextBox
    Friend WithEvents _textBox51 As TextBox
    Friend WithEvents _textBox52 As TextBox
    Friend WithEvents _textBox53 As TextBox
    Friend WithEvents _textBox54 As TextBox
    Friend WithEvents _textBox55 As TextBox
    Friend WithEvents _textBox56 As TextBox
    Friend WithEvents _textBox57 As TextBox
    Friend WithEvents _textBox58 As TextBox
    Friend WithEvents _textBox59 As TextBox
    Friend WithEvents _textBox60 As TextBox
    Friend WithEvents _textBox37 As TextBox
    Friend WithEvents _textBox38 As TextBox
    Friend WithEvents _textBox39 As TextBox
    Friend WithEvents _textBox40 As TextBox
    Friend WithEvents _textBox41 As TextBox
    Friend WithEvents _textBox42 As TextBox
    Friend WithEvents _textBox43 As TextBox
    Friend WithEvents _textBox44 As TextBox
#End Region

End Class
