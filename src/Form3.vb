Imports System.Text

Public Class Form3


    Public dateipfad As String = ""
    Public code As String = ""
    ''' <summary>
    ''' The key is copied from Form1 when this form instance is created. lesen only runs if it is
    ''' above zero (see Button2_Click).
    ''' </summary>
    Public schlüssel As Double = Form1.schlüssel
    Private Sub Form3_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.BackColor = My.Settings.farbeback
        Me.Icon = My.Resources.keymgr_page_00021

    End Sub
    Sub lesen()
        Try
            'Dateiname wählen funktion
            If dateipfad = "" Then
                MsgBox("Es wurde keine Datei ausgewählt.")
            End If
            If dateipfad = "" Then Exit Sub
            'uebertragen der Daten vom Textdokument in eine andere Variable
            Dim zeilen(10000000) As String
            Dim file As IO.StreamReader
            ' The file is read with the system default encoding.
            file = My.Computer.FileSystem.OpenTextFileReader(dateipfad, Encoding.Default)
            Dim x As Integer = 0
            Dim da As Integer = 1000000000
            ' Reading stops at the first empty line or at end of file, because ReadLine then
            ' returns Nothing, which VB compares equal to "". It also stops on any exception,
            ' including passing the last index of zeilen. Afterwards x points at the stopping
            ' slot, so the loops below run from 0 to x-1 over exactly the lines read.
            For x = 0 To da
                Try
                    zeilen(x) = file.ReadLine
                    If zeilen(x) = "" Then Exit For
                Catch ex As Exception
                    Exit For
                End Try
            Next
            file.Close()
            'Daten entschluesseln
            Dim zahlen(x) As String
            For x = 0 To zahlen.Length - 2
                zahlen(x) = CDbl(zeilen(x)) - schlüssel
            Next
            'Daten anzeigen und sind die daten zu kurz anfuegen von 5-0
            Dim s As String = ""
            For x = 0 To zahlen.Length - 2
                ' Results of 9 to 13 digits are left-padded with zeros to 14 digits, so
                ' "100650067" becomes "00000100650067". Longer results are appended unchanged, and
                ' results under 9 digits are dropped.
                If zahlen(x).Length = 9 Then s = s & "00000" & zahlen(x)
                If zahlen(x).Length = 10 Then s = s & "0000" & zahlen(x)
                If zahlen(x).Length = 11 Then s = s & "000" & zahlen(x)
                If zahlen(x).Length = 12 Then s = s & "00" & zahlen(x)
                If zahlen(x).Length = 13 Then s = s & "0" & zahlen(x)
                If zahlen(x).Length > 13 Then s = s & zahlen(x)
            Next
            RichTextBox1.Text = s
            Label2.Visible = True
            Label2.Text = "Zeichen Quelldatei: " & RichTextBox1.TextLength.ToString
            Button1.Enabled = True
        Catch ex As Exception
            MsgBox("Beim lesen der Datei: " & dateipfad & " ist ein Fehler aufgetreten" & Environment.NewLine & ex.Message)
        End Try
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            code = RichTextBox1.Text
            Dim x As Integer = 0
            Dim y As Integer = 0
            ProgressBar1.Value = 0
            RichTextBox2.Text = ""
            ' There are two increments per 4-digit group, so the bar ends near Length/2.
            ProgressBar1.Maximum = (code.Length / 2)
            For x = 0 To code.Length
                Try
                    ' The digit string is cut into 4-digit groups from its start, regardless of
                    ' line boundaries. Each group is an integer code point, so "00720101" yields
                    ' "0072" → "H" and "0101" → "e".
                    RichTextBox2.Text = RichTextBox2.Text & Char.ConvertFromUtf32(code.Substring(y, 4))
                    ProgressBar1.Value += 1
                    y += 4
                Catch ex As Exception When y + 4 > code.Length
                    Exit For
                End Try
                ProgressBar1.Value += 1
            Next
            Label1.Visible = True
            Label3.Visible = True
            Label3.Text = "Zeichen Zieldatei: " & RichTextBox2.TextLength.ToString
        Catch ex As Exception
            MsgBox("Beim entschlüsseln ist ein Fehler aufgetreten" & Environment.NewLine & ex.Message)
        End Try
    End Sub

    Private Sub ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem1.Click
        ' Paste and copy act only on whichever box currently has focus.
        If RichTextBox1.ContainsFocus = True Then RichTextBox1.Text = My.Computer.Clipboard.GetText
        If RichTextBox2.ContainsFocus = True Then RichTextBox2.Text = My.Computer.Clipboard.GetText
    End Sub

    Private Sub ToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem2.Click
        If RichTextBox1.ContainsFocus = True Then My.Computer.Clipboard.SetText(RichTextBox1.Text)
        If RichTextBox2.ContainsFocus = True Then My.Computer.Clipboard.SetText(RichTextBox2.Text)
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If schlüssel <= 0 Then
        Else
            lesen()
        End If
        If schlüssel <= 0 Then
            ' With no positive key, the user is offered Form4 with GroupBox1 shown instead of
            ' GroupBox2.
            Select Case MessageBox.Show("Kein Schlüssel eingegeben!" + Environment.NewLine + "Möchten Sie sich anmelden?", "Frage", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
                Case Windows.Forms.DialogResult.Yes
                    Form4.Show()
                    Form4.GroupBox2.Visible = False
                    Form4.GroupBox1.Visible = True
                Case Windows.Forms.DialogResult.No
                    Exit Sub
            End Select
        End If
    End Sub

    Private Sub RichTextBox1_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles RichTextBox1.MouseDoubleClick
        ' A double-click unlocks the source box for manual editing, and the red background marks
        ' it as editable.
        RichTextBox1.ReadOnly = False
        RichTextBox1.BackColor = Color.Red
    End Sub

    Private Sub RichTextBox1_TextChanged(sender As Object, e As EventArgs) Handles RichTextBox1.TextChanged

    End Sub


    Private Sub TextdateiAuswählenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TextdateiAuswählenToolStripMenuItem.Click
        OpenFileDialog1.ShowDialog()
        Dim name As String = OpenFileDialog1.FileName
        ' The path is only replaced when the chosen file exists, so cancelling the dialog keeps
        ' any earlier selection.
        If My.Computer.FileSystem.FileExists(name) = True Then dateipfad = OpenFileDialog1.FileName
    End Sub

    Private Sub SchließenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SchließenToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()
    End Sub
End Class
