''' <summary>The tool windows: their files are picked as the open dialog hands them on.</summary>
Public Class WerkzeugTests
    Inherits Hilfen

    <Fact>
    Public Sub TextkorrPrintsEveryLineOfTheCorrectedText()
        Dim datei = IO.Path.Combine(Ordner, "Liesmich - mehrzeilig.dat")
        Dim korr = Zeige(Of Textkorr)()
        ' Waehlen raises FileOk directly, so the file loads without a dialog on screen.
        Waehlen(korr.OpenFileDialog1, datei)
        Assert.Equal(IO.File.ReadAllText(datei), korr.TextBox1.Text)
        ' The expected count assumes the file ends with a line break, so the appended word forms
        ' one more line: a file of 3 lines prints 4.
        korr.TextBox1.Text &= "korrigiert"
        Assert.Equal(IO.File.ReadAllLines(datei).Length + 1, GedruckteZeilen(korr.PrintDocument1, korr.Button3))
    End Sub

    <Fact>
    Public Sub DruckenPrintsEveryLineOverSeveralPages()
        Dim datei = IO.Path.GetTempFileName()
        IO.File.WriteAllLines(datei, Enumerable.Range(1, 150).Select(Function(i) "Zeile " & i))
        Dim druck = Zeige(Of Drucken)()
        ' With no file chosen, Button3's check skips printing, so no page is rendered and nothing
        ' is counted.
        Assert.Equal(0, GedruckteZeilen(druck.PrintDocument1, druck.Button3))
        Waehlen(druck.OpenFileDialog1, datei)
        Assert.Equal(datei, druck.Label1.Text)
        ' Lines left over after a page make Seite set HasMorePages, so all 150 are counted across
        ' the page bitmaps.
        Assert.Equal(150, GedruckteZeilen(druck.PrintDocument1, druck.Button3))
    End Sub

    <Fact>
    Public Sub BildansichtShowsThePickedPictureWhole()
        Dim datei = IO.Path.GetTempFileName() & ".png"
        Using bild As New Drawing.Bitmap(40, 30)
            bild.Save(datei, Drawing.Imaging.ImageFormat.Png)
        End Using
        Dim ansicht = Zeige(Of Bildansicht1)()
        Waehlen(ansicht.OpenFileDialog1, datei)
        Assert.Equal(New Drawing.Size(40, 30), ansicht.PictureBox1.Image.Size)
        ' Zoom scales the picture to fit the box, so none of it is cut off.
        Assert.Equal(PictureBoxSizeMode.Zoom, ansicht.PictureBox1.SizeMode)
    End Sub

    <Fact>
    Public Sub InstallCopiesTheProgramAndOverwritesAnEarlierInstall()
        Dim ziel = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(ziel)
        Dim install = Zeige(Of Install1)()
        Assert.Equal({"Ugarit ist installiert in " & ziel}, Meldungen(Sub() install.Installieren(ziel)))
        Assert.True(IO.File.Exists(IO.Path.Combine(ziel, "Ugarit.exe")))
        Assert.True(IO.File.Exists(IO.Path.Combine(ziel, "Readme - mehrzeilig.dat")))
        ' Installing again over the same files overwrites them and still reports once.
        Assert.Single(Meldungen(Sub() install.Installieren(ziel)))
        ' Installed into its own folder, the program keeps every file whole.
        Dim laengen = Function() IO.Directory.GetFiles(Ordner).Select(Function(d) New IO.FileInfo(d).Length).ToList()
        Dim vorher = laengen()
        ' Here every target path equals its source, so Installieren skips each copy and the
        ' lengths stay as they were.
        Assert.Single(Meldungen(Sub() install.Installieren(Ordner)))
        Assert.Equal(vorher, laengen())
    End Sub
End Class
