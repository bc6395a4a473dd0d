Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents SerialPort1 As IO.Ports.SerialPort
    Friend WithEvents Button26 As Button
    Friend WithEvents COM As ListBox
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents GroupBox9 As GroupBox
    Friend WithEvents ComboBox112 As ComboBox
    Friend WithEvents ComboBox113 As ComboBox
    Friend WithEvents ComboBox114 As ComboBox
    Friend WithEvents ComboBox115 As ComboBox
    Friend WithEvents ComboBox116 As ComboBox
    Friend WithEvents ComboBox117 As ComboBox
    Friend WithEvents ComboBox118 As ComboBox
    Friend WithEvents ComboBox119 As ComboBox
    Friend WithEvents ComboBox120 As ComboBox
    Friend WithEvents ComboBox121 As ComboBox
    Friend WithEvents GroupBox8 As GroupBox
    Friend WithEvents ComboBox102 As ComboBox
    Friend WithEvents ComboBox103 As ComboBox
    Friend WithEvents ComboBox104 As ComboBox
    Friend WithEvents ComboBox105 As ComboBox
    Friend WithEvents ComboBox106 As ComboBox
    Friend WithEvents ComboBox107 As ComboBox
    Friend WithEvents ComboBox108 As ComboBox
    Friend WithEvents ComboBox109 As ComboBox
    Friend WithEvents ComboBox110 As ComboBox
    Friend WithEvents GroupBox7 As GroupBox
    Friend WithEvents ComboBox91 As ComboBox
    Friend WithEvents ComboBox92 As ComboBox
    Friend WithEvents ComboBox93 As ComboBox
    Friend WithEvents ComboBox94 As ComboBox
    Friend WithEvents ComboBox95 As ComboBox
    Friend WithEvents ComboBox96 As ComboBox
    Friend WithEvents ComboBox97 As ComboBox
    Friend WithEvents ComboBox98 As ComboBox
    Friend WithEvents ComboBox99 As ComboBox
    Friend WithEvents ComboBox80 As ComboBox
    Friend WithEvents ComboBox81 As ComboBox
    Friend WithEvents ComboBox82 As ComboBox
    Friend WithEvents ComboBox83 As ComboBox
    Friend WithEvents ComboBox84 As ComboBox
    Friend WithEvents ComboBox85 As ComboBox
    Friend WithEvents ComboBox86 As ComboBox
    Friend WithEvents ComboBox87 As ComboBox
    Friend WithEvents ComboBox88 As ComboBox
End Class
