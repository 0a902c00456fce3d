''' <summary>
''' Main window that opens the other forms through their default instances and holds the key that
''' Form4 copies into Form2 and Form3.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Key number set by Form4; stays 0 until a key is confirmed there.
    ''' </summary>
    Public schlüssel As Double

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.BackColor = My.Settings.farbeback
        Me.Icon = My.Resources.schloss2

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Form2.Show()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Form3.Show()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Form4.Show()
        ' Each opening from here shows only GroupBox1 of Form4.
        Form4.GroupBox2.Visible = False
        Form4.GroupBox1.Visible = True
    End Sub
End Class
