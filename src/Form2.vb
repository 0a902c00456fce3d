Imports System.IO
Imports System.Text.Encoding

Public Class Form2
    ''' <summary>
    ''' Holds the unkeyed digit string of the last encode run, copied from RichTextBox2 before the
    ''' key is added to any group.
    ''' </summary>
    Public code As String = ""
    ''' <summary>
    ''' Collects the four-digit code of every character across the whole input, so the later split
    ''' into 14-digit groups works on one continuous digit string.
    ''' </summary>
    Public codestring As String = ""

    ''' <summary>
    ''' Read from Form1 only once, when this form instance is created, so later changes to
    ''' Form1.schlüssel are not seen by this instance.
    ''' </summary>
    Public schlüssel As Double = Form1.schlüssel
    ''' <summary>
    ''' Set by save() from the dialog and used by both encoders as the output file. An empty value
    ''' means the user cancelled.
    ''' </summary>
    Public dateipfad As String = ""
    ''' <summary>
    ''' Encoding starts only with a positive key. Otherwise the user is offered a login through
    ''' Form4.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If schlüssel <= 0 Then


        Else


            save()

        End If
        ' save() does not change the key, so this branch runs only when the first check skipped
        ' saving.
        If schlüssel <= 0 Then

            Dim message As String = "Kein Schlüssel eingegeben!" & Environment.NewLine & "Möchten Sie sich anmelden?" ' der Text im Body
            Dim title As String = "Frage" ' der Titel der MsgBox
            Dim style As MessageBoxButtons = MessageBoxButtons.YesNo
            Dim icon As MessageBoxIcon = MessageBoxIcon.Warning ' Icon angemessen wählen.
            Dim result As DialogResult

            ' Zeigt die Message Box.
            result = MessageBox.Show(message, title, style, icon)

            ' Rückgabewert je nach Auswahl des Users filtern:
            Select Case result
                Case DialogResult.No

                Case DialogResult.Yes

                    ' Yes opens Form4 with GroupBox1 shown and GroupBox2 hidden.
                    Form4.Show()

                    Form4.GroupBox2.Visible = False
                    Form4.GroupBox1.Visible = True
            End Select

        End If


    End Sub

    ''' <summary>
    ''' Used for inputs of 100 or more characters. It reads the padded text in sections of 100
    ''' characters but writes the same file format as verschlüsselnkurz.
    ''' </summary>
    Sub verschlüsselnlang()

        ProgressBar1.Value = 0
        codestring = ""
        RichTextBox2.Text = ""
        code = ""
        Dim splitline As Integer
        Dim zeichen() As String
        Dim n As Integer
        ' Five spaces are appended, then the text is padded to a multiple of 7 characters, because
        ' 7 characters give 28 digits, which is exactly two 14-digit lines. For example, "Hallo"
        ' grows from 5 to 10 characters and then to 7*((10+6)\7) = 14 characters, which gives 56
        ' digits and 4 lines.
        Dim text As String = RichTextBox1.Text & "     "
        text = text.PadRight(7 * ((text.Length + 6) \ 7)) ' nur volle Zeilen: 7 Zeichen sind zwei Zeilen zu 14 Ziffern

        Dim zeichencode As String = ""
        Dim o As Integer

        Dim sw As StreamWriter

        '...splitlineTrenner...
        Dim z As Integer = 0
        Dim abschnitte() As String
        Dim start As Integer = 0
        Dim maxlänge As Integer = 100

        splitline = 0
        start = 0
        maxlänge = 100

        ' Sets the number of sections to ceiling(length/100). For example, 105 characters give
        ' (104\100)+1 = 2 entries.
        ReDim abschnitte((text.Length - 1) \ maxlänge)



        ' The text here is always over 100 characters, because save() calls this only for inputs
        ' of at least 100 characters and 5 spaces are added.
        If text.Length > maxlänge Then
            For z = 0 To abschnitte.Length - 1

                Try
                    ' Substring throws when fewer than 100 characters remain. The catch then
                    ' stores the rest and ends the loop, so with 105 characters the second section
                    ' holds 5.
                    abschnitte(z) = (text.Substring(start, maxlänge))

                    start = start + maxlänge
                Catch ex As Exception
                    abschnitte(z) = (text.Substring(start))
                    start = start + maxlänge
                    Exit For
                End Try

            Next
        End If


        ProgressBar1.Maximum = abschnitte.Length
        ' Holds 101 slots, enough for a full section. It is reused for every section, and the
        ' inner loops read only up to the current section's length.
        ReDim zeichen(maxlänge)
        For splitline = 0 To abschnitte.Length - 1

            text = abschnitte(splitline)
            For n = 0 To abschnitte(splitline).Length - 1
                zeichen(n) = text.Substring(n, 1)
            Next

            For o = 0 To text.Length - 1

                ' A code above 9999 would need five digits and break the fixed four-digit grid.
                ' The method returns before the file is opened, so nothing is written.
                If AscW(zeichen(o)) > 9999 Then
                    MsgBox("Der Text enthält Zeichen, die sich nicht mit vier Ziffern verschlüsseln lassen.")
                    Exit Sub
                End If
                ' The Integer code point is stored as a string, so "A" gives "65", which the
                ' padding below turns into "0065".
                zeichencode = Char.ConvertToUtf32(zeichen(o), 0)

                If zeichencode.Length = 1 Then
                    zeichencode = "000" & zeichencode
                End If
                If zeichencode.Length = 2 Then
                    zeichencode = "00" & zeichencode
                End If
                If zeichencode.Length = 3 Then
                    zeichencode = "0" & zeichencode
                End If

                codestring = codestring & zeichencode

            Next

            RichTextBox2.Text = codestring
            code = RichTextBox2.Text
            ProgressBar1.Value = ProgressBar1.Value + 1

        Next splitline

        ' The digit count is a multiple of 28, so the division by 14 is exact. For example, 56
        ' digits give 56/14-1 = 3, so the array has four entries.
        Dim codearray(RichTextBox2.Text.Length / 14 - 1) As String

        start = 0
        If codestring.Length > 14 Then
            For z = 0 To codearray.Length - 1

                Try
                    ' Each 14-digit group is well below 2^53, so it is exact as a Double, but its
                    ' leading zeros are lost. For example, "Hall" yields "00720097010801", which
                    ' becomes 720097010801.
                    codearray(z) = CDbl(codestring.Substring(start, 14))

                    start = start + 14

                Catch ex As Exception
                    codearray(z) = CDbl(codestring.Substring(start))

                    Exit For
                End Try

            Next
        End If

        o = 0
        For o = 0 To codearray.Length - 1

            ' Adding a String and a Double is numeric addition here, so the key is added to each
            ' group's value and the sum is stored back as text.
            codearray(o) = codearray(o) + schlüssel

        Next

        ' False overwrites any existing file. Lines are written in the system default encoding.
        sw = My.Computer.FileSystem.OpenTextFileWriter(dateipfad, False, System.Text.Encoding.Default)


        For o = 0 To codearray.Length - 1

            sw.WriteLine(codearray(o))


        Next

        sw.Close()

        Label3.Visible = True
        ' After the loop, o equals codearray.Length, which is the number of lines written.
        Label3.Text = "Zeilen Zieltext: " + o.ToString
        Label2.Visible = True
        Label1.Visible = True
        Label1.Text = "Zeilen Zieltext: " + RichTextBox2.TextLength.ToString
        Label2.Visible = True
        Label4.Visible = True
        Label4.Text = "Zeichen Quelltext: " + RichTextBox1.TextLength.ToString

        ProgressBar1.Value = ProgressBar1.Maximum

    End Sub

    ''' <summary>
    ''' Used for inputs under 100 characters. It encodes the whole padded text at once and also
    ''' shows the keyed lines in RichTextBox2.
    ''' </summary>
    Sub verschlüsselnkurz()

        Dim n As Integer
        ProgressBar1.Value = 0
        codestring = ""
        RichTextBox2.Text = ""
        code = ""
        Dim text As String = RichTextBox1.Text & "     "
        text = text.PadRight(7 * ((text.Length + 6) \ 7)) ' nur volle Zeilen: 7 Zeichen sind zwei Zeilen zu 14 Ziffern
        Dim sw As StreamWriter
        Dim zeichencode As String = ""
        Dim s As Integer = 0
        Dim start As Integer = 0
        Dim z As Integer
        Dim zeichen(text.Length - 1) As String

        ProgressBar1.Maximum = text.Length

        For s = 0 To text.Length - 1
            zeichen(s) = text.Substring(s, 1)
        Next


        For z = 0 To text.Length - 1

            ' This is the same five-digit guard as in verschlüsselnlang, and it also returns
            ' before any file is opened.
            If AscW(zeichen(z)) > 9999 Then
                MsgBox("Der Text enthält Zeichen, die sich nicht mit vier Ziffern verschlüsseln lassen.")
                Exit Sub
            End If
            zeichencode = Char.ConvertToUtf32(zeichen(z), 0)

            If zeichencode.Length = 1 Then
                zeichencode = "000" & zeichencode
            End If
            If zeichencode.Length = 2 Then
                zeichencode = "00" & zeichencode
            End If
            If zeichencode.Length = 3 Then
                zeichencode = "0" & zeichencode
            End If

            codestring = codestring & zeichencode

        Next

        Label1.Visible = True
        Label1.Text = "Zeichen Zieldatei: " & codestring.Length

        RichTextBox2.Text = codestring
        code = RichTextBox2.Text
        ProgressBar1.Value = ProgressBar1.Value + 1

        ' The length is again a multiple of 28, so each entry holds exactly one 14-digit group.
        Dim codearray(RichTextBox2.Text.Length / 14 - 1) As String


        start = 0
        If codestring.Length > 14 Then
            For z = 0 To codearray.Length - 1
                Try
                    codearray(z) = CDbl(codestring.Substring(start, 14))

                    start = start + 14
                Catch ex As Exception
                    ' If even the remainder cannot be converted, the loop ends and the entries not
                    ' yet filled stay Nothing.
                    Try
                        codearray(z) = CDbl(codestring.Substring(start))

                    Catch ez As Exception
                        Exit For
                    End Try

                    Exit For
                End Try

            Next
        End If


        n = 0
        For n = 0 To codearray.Length - 1
            codearray(n) = codearray(n) + schlüssel

        Next

        ' The raw digits are replaced by the keyed lines, so unlike verschlüsselnlang this box
        ' ends up showing the file's content.
        RichTextBox2.Text = ""
        sw = My.Computer.FileSystem.OpenTextFileWriter(dateipfad, False, System.Text.Encoding.Default)

        For z = 0 To codearray.Length - 1
            sw.WriteLine(codearray(z))
            RichTextBox2.Text = RichTextBox2.Text + codearray(z) & Environment.NewLine


        Next
        sw.Close()

        Label3.Visible = True
        ' After the loop, z equals codearray.Length, which is the number of lines written.
        Label3.Text = "Zeilen Zieltext: " + z.ToString
        Label2.Visible = True
        Label4.Visible = True
        Label4.Text = "Zeichen Quelltext: " + RichTextBox1.TextLength.ToString

        ProgressBar1.Value = ProgressBar1.Maximum

    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        ' Paste replaces the whole content of whichever text box has focus instead of inserting at
        ' the cursor.
        If RichTextBox1.ContainsFocus = True Then
            RichTextBox1.Text = My.Computer.Clipboard.GetText

        End If
        If RichTextBox2.ContainsFocus = True Then

            RichTextBox2.Text = My.Computer.Clipboard.GetText
        End If


    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        ' Copies the full text of the focused box, regardless of any selection.
        If RichTextBox1.ContainsFocus = True Then
            My.Computer.Clipboard.SetText(RichTextBox1.Text)

        End If
        If RichTextBox2.ContainsFocus = True Then

            My.Computer.Clipboard.SetText(RichTextBox2.Text)
        End If


    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Form3.Show()

    End Sub

    ''' <summary>
    ''' Loads the whole file into the source box using the system default code page. The ASCII and
    ''' UTF-32 handlers below differ only in the encoding they use.
    ''' </summary>
    Private Sub TextdateiÖffnendefaultToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextdateiÖffnendefaultToolStripMenuItem.Click
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        Dim filename As String = OpenFileDialog1.FileName
        If My.Computer.FileSystem.FileExists(filename) Then
            Dim reader As StreamReader = My.Computer.FileSystem.OpenTextFileReader(filename, System.Text.Encoding.Default)
            RichTextBox1.Text = reader.ReadToEnd()
            reader.Close()
        End If
    End Sub

    Private Sub TextdateiÖffnenASCIIToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextdateiÖffnenASCIIToolStripMenuItem.Click
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        Dim filename As String = OpenFileDialog1.FileName
        If My.Computer.FileSystem.FileExists(filename) Then
            Dim reader As StreamReader = My.Computer.FileSystem.OpenTextFileReader(filename, System.Text.Encoding.ASCII)
            RichTextBox1.Text = reader.ReadToEnd()
            reader.Close()
        End If
    End Sub

    Private Sub TextdateiÖffnenUTF32ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextdateiÖffnenUTF32ToolStripMenuItem.Click
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        Dim filename As String = OpenFileDialog1.FileName
        If My.Computer.FileSystem.FileExists(filename) Then
            Dim reader As StreamReader = My.Computer.FileSystem.OpenTextFileReader(filename, System.Text.Encoding.UTF32)
            RichTextBox1.Text = reader.ReadToEnd()
            reader.Close()
        End If
    End Sub

    ''' <summary>
    ''' A double-click unlocks the output box and marks it red to show that its content may now
    ''' differ from the written file.
    ''' </summary>
    Private Sub RichTextBox2_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RichTextBox2.MouseDoubleClick
        RichTextBox2.ReadOnly = False

        RichTextBox2.BackColor = Color.Red
        ProgressBar1.Value = 0
    End Sub

    ''' <summary>
    ''' Any edit to the source makes the shown target counts stale, so they are reset to "?" until
    ''' the next encode.
    ''' </summary>
    Private Sub RichTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RichTextBox1.TextChanged
        Label1.Text = "Zeichen Zieltext: ?"
        Label3.Text = "Zeilen Zieltext: ?"
        Label4.Visible = True
        Label4.Text = "Zeichen Quelltext: " + RichTextBox1.TextLength.ToString
    End Sub


    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The background comes from the user setting farbeback.
        Me.BackColor = My.Settings.farbeback
        Me.Icon = My.Resources.schloss2

    End Sub

    ''' <summary>
    ''' Asks for a target file, then picks the encoder by the length of the source text. Cancelling
    ''' leaves dateipfad empty, and nothing is encoded.
    ''' </summary>
    Public Sub save()
        SaveFileDialog1.Filter = "Alle Dateien (*.*)|*.*|Textdateien (*.txt)|*.txt|Textdateien (*.rtf)|*.rtf|HTML Dateien (*.html)|*.html|HTM Dateien (*.htm)|*.htm"
        SaveFileDialog1.DefaultExt = ".txt"
        SaveFileDialog1.FileName = "Dateiname"
        SaveFileDialog1.InitialDirectory = My.Application.Info.DirectoryPath
        SaveFileDialog1.OverwritePrompt = True

        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            dateipfad = SaveFileDialog1.FileName
        Else
            dateipfad = ""
        End If

        If dateipfad = "" Then

        Else
            ' The threshold of 100 matches the section size in verschlüsselnlang, so that method
            ' always has more than one section to split.
            If RichTextBox1.TextLength < 100 Then
                verschlüsselnkurz()

            Else
                verschlüsselnlang()
            End If
        End If
    End Sub


    Private Sub NeueDateiSpeichernUnterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NeueDateiSpeichernUnterToolStripMenuItem.Click
        save()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub


    Private Sub SchließenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SchließenToolStripMenuItem.Click
        Me.Close()
    End Sub
End Class
