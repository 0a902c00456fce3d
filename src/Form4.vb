''' <summary>
''' Reads a key from TextBox1, stores it in Form1, passes the same value to Form2 and Form3, then
''' closes.
''' </summary>
Public Class Form4

    Private Sub Form4_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.BackColor = My.Settings.farbeback
        Me.Icon = My.Resources.keymgr_page_00021

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Val("4711") gives 4711.
        Form1.schlüssel = Val(TextBox1.Text)
        Form2.schlüssel = Form1.schlüssel
        Form3.schlüssel = Form1.schlüssel
        Me.Close()
    End Sub
End Class
