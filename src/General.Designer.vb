<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class General
    Inherits System.Windows.Forms.Form

    Friend WithEvents headtext As TextBox
    Friend WithEvents TextBox_Line_2 As TextBox
    Friend WithEvents TextBox_Line_3 As TextBox
    Friend WithEvents TextBox_Line_4 As TextBox
    Friend WithEvents RadioButton1 As RadioButton
    Friend WithEvents RadioButton2 As RadioButton
    Friend WithEvents RadioButton3 As RadioButton

    Private Sub InitializeComponent()
        Me.headtext = New TextBox()
        Me.TextBox_Line_2 = New TextBox()
        Me.TextBox_Line_3 = New TextBox()
        Me.TextBox_Line_4 = New TextBox()
        Me.RadioButton1 = New RadioButton()
        Me.RadioButton2 = New RadioButton()
        Me.RadioButton3 = New RadioButton()
        Me.Controls.AddRange(New Control() {Me.headtext, Me.TextBox_Line_2, Me.TextBox_Line_3, Me.TextBox_Line_4, _
            Me.RadioButton1, Me.RadioButton2, Me.RadioButton3})
    End Sub

End Class
