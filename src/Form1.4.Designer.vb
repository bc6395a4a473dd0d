Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents ComboBox101 As System.Windows.Forms.ComboBox
    Private Label As String
    Friend WithEvents ComboBox90 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox79 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox76 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox65 As System.Windows.Forms.ComboBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents ComboBox13 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox23 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox34 As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents TrackBar2 As System.Windows.Forms.TrackBar
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox132 As ComboBox
    Friend WithEvents ComboBox131 As ComboBox
    Friend WithEvents ComboBox130 As ComboBox
    Friend WithEvents ComboBox129 As ComboBox
    Friend WithEvents ComboBox128 As ComboBox
    Friend WithEvents ComboBox127 As ComboBox
    Friend WithEvents ComboBox126 As ComboBox
    Friend WithEvents ComboBox125 As ComboBox
    Friend WithEvents ComboBox124 As ComboBox
    Friend WithEvents ComboBox123 As ComboBox
    Friend WithEvents ComboBox122 As ComboBox
    Friend WithEvents ComboBox111 As ComboBox
    Friend WithEvents ComboBox100 As ComboBox
    Friend WithEvents ComboBox89 As ComboBox
    Friend WithEvents ComboBox78 As ComboBox
    Friend WithEvents ComboBox77 As ComboBox
    Friend WithEvents ComboBox66 As ComboBox
    Friend WithEvents ComboBox45 As ComboBox
    Friend WithEvents ComboBox12 As ComboBox
    Friend WithEvents TrackBar1 As TrackBar
    Friend WithEvents GroupBox14 As GroupBox
    Friend WithEvents Button24 As Button
    Friend WithEvents Button23 As Button
    Friend WithEvents Button22 As Button
    Friend WithEvents Button21 As Button
    Friend WithEvents Button20 As Button
    Friend WithEvents Button19 As Button
    Friend WithEvents Button18 As Button
    Friend WithEvents Button17 As Button
    Friend WithEvents Button16 As Button
    Friend WithEvents Button15 As Button
End Class
