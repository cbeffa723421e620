''' <summary>The jobs of the main window, Form1, each through its own button, label or picture.</summary>
Public Class HauptfensterTests
    Inherits Hilfen

    ''' <summary>
    ''' Application.Run blocks until the main window closes, so a timer ticking inside that message
    ''' loop does the clicking. It stops itself first so the click happens once, takes the Form1
    ''' that Run showed and clicks Button3; Run returning and the form being disposed prove that
    ''' Button3 ends the program.
    ''' </summary>
    <Fact>
    Public Sub ProgramStartsWithForm1AndSchliessenEndsIt()
        Dim gezeigt As Form1 = Nothing
        Dim uhr As New Timer With {.Interval = 100}
        AddHandler uhr.Tick, Sub()
                                 uhr.Stop()
                                 gezeigt = Offen(Of Form1)()
                                 gezeigt.Button3.PerformClick()
                             End Sub
        uhr.Start()
        Global.Ugarit.My.MyProject.Application.Run(New String() {})
        Assert.True(gezeigt.IsDisposed)
    End Sub

    <Fact>
    Public Sub DruckerVorhandenSaysPrinterThenSoundCard()
        Dim haupt = Zeige(Of Form1)()
        Dim texte = Meldungen(Sub() haupt.Button4.PerformClick())
        Dim pcm = "/proc/asound/pcm"
        Dim soundkarte = IO.File.Exists(pcm) AndAlso IO.File.ReadLines(pcm).Any(Function(z) z.Contains("playback"))
        ' The expected texts depend on the machine: Form1.IsPrinter picks the printer line and a
        ' playback entry in /proc/asound/pcm picks the sound card line, and the two boxes must
        ' come in this order.
        Assert.Equal({If(haupt.IsPrinter(), "Drucker vorhanden", " kein Drucker an!"), If(soundkarte, " Soundkarte vorhanden !", "keine Soundkarte vorhanden")}, texte)
    End Sub

    <Fact>
    Public Sub HintsComeBeforeTheToolWindows()
        Dim haupt = Zeige(Of Form1)()
        Assert.Single(Meldungen(Sub() haupt.Button5.PerformClick()))
        ' Button5 shows its hint and opens Textkorr; that window is closed so that Offen can only
        ' find the one Label8 opens.
        Offen(Of Textkorr).Close()
        Assert.Single(Meldungen(Sub() Klick(haupt.Label8)))
        Assert.NotNull(Offen(Of Textkorr)())
        Assert.Single(Meldungen(Sub() haupt.Button6.PerformClick()))
        Assert.NotNull(Offen(Of Drucken)())
        ' Label3 shows two message boxes before opening the picture viewer.
        Assert.Equal(2, Meldungen(Sub() Klick(haupt.Label3)).Count)
        Assert.NotNull(Offen(Of Bildansicht1)())
    End Sub

    <Fact>
    Public Sub ButtonsAndLabelsOpenTheirWindows()
        Dim haupt = Zeige(Of Form1)()
        haupt.Button11.PerformClick()
        Assert.NotNull(Offen(Of Install1)())
        haupt.Button1.PerformClick()
        Assert.Equal("archelogisches Ugarit", Offen(Of Form3).Label16.Text)
        haupt.Button2.PerformClick()
        Assert.Contains("Installieren", Offen(Of Form2).Label1.Text)
        Klick(haupt.Label5)
        Assert.Contains("https://de.wikipedia.org/wiki/Ugarit", Offen(Of Textanzeige).Label1.Text)
        haupt.Button7.PerformClick()
        Assert.Equal("Alphabet", Offen(Of Form14).Label16.Text)
        haupt.Button8.PerformClick()
        Assert.NotNull(Offen(Of Form5)())
        haupt.Button9.PerformClick()
        Assert.Equal("Levante", Offen(Of Form17).Label16.Text)
    End Sub

    <Fact>
    Public Sub TimeAndHourglassShowTheTime()
        Dim haupt = Zeige(Of Form1)()
        Klick(haupt.zeitanzeige)
        Assert.StartsWith("jetzt ist es ", haupt.zeitanzeige.Text)
        ' Clearing the text proves that the second click, on PictureBox2, writes the time itself.
        haupt.zeitanzeige.Text = ""
        Klick(haupt.PictureBox2)
        Assert.StartsWith("jetzt ist es ", haupt.zeitanzeige.Text)
    End Sub

    <Fact>
    Public Sub ChefSpeaksHisGreeting()
        ' An espeak-ng first on PATH that writes each argument it is handed on a line of its own.
        Dim verzeichnis = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(verzeichnis)
        Dim gesprochen = IO.Path.Combine(verzeichnis, "gesprochen.txt")
        Dim espeak = IO.Path.Combine(verzeichnis, "espeak-ng")
        ' The script overwrites gesprochen.txt on each run, one argument per line.
        IO.File.WriteAllText(espeak, "#!/bin/sh" & vbLf & "printf '%s\n' ""$@"" > '" & gesprochen & "'" & vbLf)
        Process.Start("chmod", "+x " & espeak).WaitForExit()
        Dim pfad = Environment.GetEnvironmentVariable("PATH")
        ' Prepended, this folder is searched before any installed espeak-ng.
        Environment.SetEnvironmentVariable("PATH", verzeichnis & IO.Path.PathSeparator & pfad)
        Try
            Klick(Zeige(Of Form1)().PictureBox1)
        Finally
            ' Restored in Finally so that a failing click still leaves PATH unchanged for later
            ' tests.
            Environment.SetEnvironmentVariable("PATH", pfad)
        End Try
        ' Speak waits for the process to exit, so the file is complete once the click returns.
        Dim argumente = IO.File.ReadAllText(gesprochen)
        IO.Directory.Delete(verzeichnis, True)
        ' Speak wraps the text in quotes, so the whole greeting reaches the script as one argument
        ' and fills one line.
        Assert.Equal("Hello - i am - Chef" & vbLf, argumente)
    End Sub
End Class
