'Die Tests gehen durch die Standardinstanzen (My.Forms) des Programms, so wie dessen Fenster einander öffnen.
'Die Datei wird statt des Dialogs in dateipfad gesetzt; MessageBox und Dateidialog schließt Abbrechen.
Public Class FormTests
    Implements IDisposable

    Private ReadOnly Fenster As Global.Kryptoniet.My.MyProject.MyForms = Global.Kryptoniet.My.MyProject.Forms
    Private ReadOnly datei As String = Path.GetTempFileName()

    ''' <summary>
    ''' Setting each default instance to Nothing disposes that form, so the next test gets fresh
    ''' windows with key 0.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Fenster.Form4 = Nothing
        Fenster.Form3 = Nothing
        Fenster.Form2 = Nothing
        Fenster.Form1 = Nothing
        File.Delete(datei)
    End Sub

    ''' <summary>
    ''' Opens Form4 through Form1's third button and confirms the key, so Form1, Form2 and Form3 get
    ''' the parsed value.
    ''' </summary>
    Private Sub Anmelden(schlüssel As String)
        Fenster.Form1.Show()
        Fenster.Form1.Button3.PerformClick()
        Fenster.Form4.TextBox1.Text = schlüssel
        Fenster.Form4.Button1.PerformClick()
    End Sub

    'Schließt, bis die Aktion endet, jedes sichtbare Fenster, das nicht zum Programm gehört, und gibt seinen Titel zurück.
    Private Function Abbrechen(aktion As Action) As String
        Dim titel As String = Nothing
        Dim uhr As New Timer() With {.Interval = 200}
        ' Every 200 ms, the first visible form outside the Kryptoniet namespace, such as a
        ' MessageBox or file dialog, has its title kept and is closed.
        AddHandler uhr.Tick, Sub()
                                 For Each f As Form In Application.OpenForms
                                     If f.Visible AndAlso f.GetType().Namespace <> "Kryptoniet" Then titel = f.Text : f.Close() : Exit For
                                 Next
                             End Sub
        uhr.Start()
        aktion()
        ' Disposing the timer keeps it from closing windows of later tests.
        uhr.Dispose()
        ' Nothing means no foreign window appeared; tests assert NotNull to prove a dialog was
        ' shown.
        Return titel
    End Function

    <Fact>
    Public Sub Form1_öffnet_die_Fenster()
        ' Each button shows its form, and the third also decides which group box of Form4 is
        ' visible.
        Fenster.Form1.Show()
        Fenster.Form1.Button1.PerformClick()
        Assert.True(Fenster.Form2.Visible)
        Fenster.Form1.Button2.PerformClick()
        Assert.True(Fenster.Form3.Visible)
        Fenster.Form1.Button3.PerformClick()
        Assert.True(Fenster.Form4.Visible)
        Assert.True(Fenster.Form4.GroupBox1.Visible)
        Assert.False(Fenster.Form4.GroupBox2.Visible)
    End Sub

    <Fact>
    Public Sub Anmelden_gibt_dem_offenen_Form2_den_Schlüssel()
        Fenster.Form1.Show()
        Fenster.Form1.Button1.PerformClick()
        Dim form2 = Fenster.Form2
        Dim form4 = Fenster.Form4
        ' A new Form2 starts at 0, so any other value afterwards comes from Anmelden.
        Assert.Equal(0.0, form2.schlüssel)

        Anmelden("4711")

        ' Form4 closes itself after confirming, which disposes it.
        Assert.True(form4.IsDisposed)
        form2.RichTextBox1.Text = "Hallo"
        form2.dateipfad = datei
        ' With key 4711: 00720097010801 + 4711 = 720097015512; the leading zeros vanish in the
        ' sum.
        form2.verschlüsselnkurz()
        '"Hallo" beginnt mit den Ziffern 00720097010801; dazu kommt der Schlüssel.
        Assert.Equal("720097015512", File.ReadLines(datei).First())
    End Sub

    <Fact>
    Public Sub Kurzer_Text_kommt_über_Form3_zurück()
        ' Umlauts, digits and punctuation, then a plain word, both through the short method.
        Rundreise("Grüße aus Köln, 42 Äpfel!", False)
        Rundreise("Hallo", False)
    End Sub

    <Fact>
    Public Sub Langer_Text_kommt_über_Form3_zurück()
        ' Five copies of a 28-character sentence minus the final space give 139 characters for the
        ' long method.
        Rundreise(String.Concat(Enumerable.Repeat("Ein längerer geheimer Satz. ", 5)).TrimEnd(), True)
    End Sub

    <Fact>
    Public Sub Zeichen_über_9999_werden_nicht_verschlüsselt()
        Dim form2 = Fenster.Form2
        form2.Show()
        form2.schlüssel = 4711
        ' 中 has a char code above 9999, so the short method shows a message instead; the temp file
        ' stays empty.
        form2.RichTextBox1.Text = "a中b"
        form2.dateipfad = datei
        Assert.NotNull(Abbrechen(AddressOf form2.verschlüsselnkurz))
        Assert.Equal("", File.ReadAllText(datei))
    End Sub

    <Fact>
    Public Sub Textdatei_öffnen_abbrechen_lässt_den_Text_stehen()
        'Ein eigener Ordner ohne Bilder: Monos Dateidialog verklemmt sich, wenn er beim Schließen noch Vorschaubilder lädt.
        Dim ordner = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName()))
        Dim alt = Path.Combine(ordner.FullName, "alt.txt")
        File.WriteAllText(alt, "alt")
        Dim form2 = Fenster.Form2
        form2.Show()
        ' The preset name makes the dialog open in the folder without images.
        form2.OpenFileDialog1.FileName = alt
        form2.RichTextBox1.Text = "neu"
        ' Abbrechen closes the dialog as a cancel, so the text must remain "neu".
        Assert.NotNull(Abbrechen(AddressOf form2.TextdateiÖffnendefaultToolStripMenuItem.PerformClick))
        Assert.Equal("neu", form2.RichTextBox1.Text)
        ordner.Delete(True)
    End Sub

    <Fact>
    Public Sub Kopieren_in_Form2_und_einfügen_in_Form3()
        Fenster.Form1.Show()
        Fenster.Form1.Button1.PerformClick()
        Fenster.Form1.Button2.PerformClick()
        Fenster.Form2.RichTextBox1.Text = "Kopie"
        ' Each box gets focus before its menu item is clicked.
        Fenster.Form2.RichTextBox1.Focus()
        Fenster.Form2.ToolStripMenuItem2.PerformClick()
        Fenster.Form3.RichTextBox2.Focus()
        Fenster.Form3.ToolStripMenuItem1.PerformClick()
        Assert.Equal("Kopie", Fenster.Form3.RichTextBox2.Text)
    End Sub

    <Fact>
    Public Sub Doppelklick_macht_das_Feld_schreibbar_und_schließen_schließt()
        Dim form2 = Fenster.Form2
        Dim form3 = Fenster.Form3
        form2.Show()
        form3.Show()
        For Each feld In {form2.RichTextBox2, form3.RichTextBox1}
            Assert.True(feld.ReadOnly)
            ' OnMouseDoubleClick is protected, so reflection raises a left double-click at 0,0 as
            ' the control would.
            GetType(Control).GetMethod("OnMouseDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
                Invoke(feld, {New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0)})
            Assert.False(feld.ReadOnly)
            Assert.Equal(Drawing.Color.Red, feld.BackColor)
        Next

        ' Form2's Button3 and Form3's close item must dispose their forms.
        form2.Button3.PerformClick()
        form3.SchließenToolStripMenuItem.PerformClick()
        Assert.True(form2.IsDisposed)
        Assert.True(form3.IsDisposed)
    End Sub

    ''' <summary>
    ''' Encrypts text with key 98765 into the temp file through Form2, then Form3 reads it back;
    ''' only trailing whitespace may differ.
    ''' </summary>
    Private Sub Rundreise(text As String, lang As Boolean)
        Anmelden("98765")
        ' Form2 already exists because Anmelden set its key; this shows it.
        Fenster.Form1.Button1.PerformClick()
        Dim form2 = Fenster.Form2
        form2.RichTextBox1.Text = text
        form2.dateipfad = datei
        If lang Then form2.verschlüsselnlang() Else form2.verschlüsselnkurz()

        form2.Button2.PerformClick()
        Dim form3 = Fenster.Form3
        form3.dateipfad = datei
        form3.Button2.PerformClick()
        form3.Button1.PerformClick()

        Assert.Equal(text, form3.RichTextBox2.Text.TrimEnd())
    End Sub
End Class
