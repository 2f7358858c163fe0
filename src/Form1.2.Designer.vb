Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents CheckBox19 As CheckBox
    Friend WithEvents Label51 As Label
    Friend WithEvents ComboBox20 As ComboBox
    Friend WithEvents GroupBox11 As GroupBox
    Friend WithEvents Button12 As Button
    Friend WithEvents TextBox14 As TextBox
    Friend WithEvents Button13 As Button
    Friend WithEvents TextBox15 As TextBox
    Friend WithEvents Button14 As Button
    Friend WithEvents TextBox16 As TextBox
    Friend WithEvents Label53 As Label
    Friend WithEvents ComboBox21 As ComboBox
    Friend WithEvents Label55 As Label
    Friend WithEvents ComboBox22 As ComboBox
    Friend WithEvents Label56 As Label
    Friend WithEvents Label57 As Label
    Friend WithEvents ComboBox23 As ComboBox
    Friend WithEvents Button15 As Button
    Friend WithEvents PictureBox9 As PictureBox
    Friend WithEvents PictureBox8 As PictureBox
    Friend WithEvents PictureBox10 As PictureBox
    Friend WithEvents PictureBox12 As PictureBox
    Friend WithEvents PictureBox11 As PictureBox
    Friend WithEvents PictureBox13 As PictureBox
    Friend WithEvents PictureBox14 As PictureBox
    Friend WithEvents PictureBox15 As PictureBox
    Friend WithEvents PictureBox16 As PictureBox
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents ComboBox5 As ComboBox
    Friend WithEvents ToolTip1 As ToolTip
End Class
