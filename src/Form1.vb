''' <summary>
''' Main window that works as a launcher. Each button, label or picture click either opens a new
''' instance of another form, updates the time label, or speaks a phrase. Several handlers first
''' show a modal hint box, and the new form opens only after that box is dismissed. Button4 uses the
''' two device checks above it to report whether a printer and an audio output device exist. Every
''' click creates a fresh form object, so repeated clicks open several windows of the same kind.
''' </summary>
Public Class Form1

  ''' <summary>
  ''' Imports the winmm export that returns how many waveform audio output devices the system
  ''' reports.
  ''' </summary>
  Private Declare Function waveOutGetNumDevs Lib "winmm.dll" Alias "waveOutGetNumDevs" () As Integer

  Private Function Soundkarte() As Boolean
    ' Any count of one or more gives True, and zero gives False.
    Return waveOutGetNumDevs() > 0
  End Function

  Public Function IsPrinter() As Boolean

    Try

      ' If reading the installed-printer list throws, the exception is caught below and the check
      ' reports no printer instead of failing.
      Return System.Drawing.Printing.PrinterSettings.InstalledPrinters.Count > 0

    Catch ex As Exception

      Return False

    End Try

  End Function


  Private Sub Button2_Click(ByVal sender As System.Object, _
      ByVal e As System.EventArgs) Handles Button2.Click

    Dim f2 As New Form2
    f2.Show()

  End Sub

  Private Sub Button3_Click(ByVal sender As System.Object, _
     ByVal e As System.EventArgs) Handles Button3.Click


    Me.Close()

  End Sub

  Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

    ' The printer check and the sound check run independently, so each click always shows two
    ' message boxes one after the other.
    If IsPrinter() = False Then
      MsgBox(" kein Drucker an!", MsgBoxStyle.Exclamation)


    Else
      MsgBox("Drucker vorhanden")

    End If

    If Soundkarte() = True Then
      MsgBox(" Soundkarte vorhanden !", MsgBoxStyle.Exclamation)
    Else
      MsgBox("keine Soundkarte vorhanden")
    End If

  End Sub


  Private Sub Button5_Click(ByVal sender As System.Object, _
     ByVal e As System.EventArgs) Handles Button5.Click
    ' MsgBox is modal, so the Textkorr window appears only after the user closes this hint.
    MsgBox("Die Dateien -- *.dat -- mehrzeilig<-- sind beim Öffnen eventuell nicht im Ordner angezeigt, da Textseiten --.txt--, bitte im Verzeichnis unter -->alle Dateien<-- suchen, wenn mehrzeilig Anzeige nur bei Drucken Anzeige möglich!")

    Dim t As New Textkorr
    t.Show()

  End Sub


  Private Sub Button1_Click(ByVal sender As System.Object, _
     ByVal e As System.EventArgs) Handles Button1.Click

    Dim f As New Form3
    f.Show()

  End Sub

  Private Sub zeitanzeige_Click(ByVal sender As System.Object, _
     ByVal e As System.EventArgs) Handles zeitanzeige.Click

    ' ToShortTimeString uses the current culture's short time pattern, for example 14:05 under a
    ' German locale.
    zeitanzeige.Text = "jetzt ist es " & Now.ToShortTimeString

  End Sub

  Private Sub Label8_Click(ByVal sender As System.Object, _
     ByVal e As System.EventArgs) Handles Label8.Click
    MsgBox("Die Textanzeige von -->Liesmich -- mehrzeilig<-- ist beim Öffnen eventuell nicht im Ordner angezeigt, da Textseiten --.txt--, bitte im Verzeichnis unter -->alle Dateien<-- suchen, wenn -->mehrzeilig Anzeige nur bei Drucken möglich")

    Dim t As New Textkorr
    t.Show()
  End Sub

  Private Sub PictureBox1_Click(ByVal sender As System.Object, _
     ByVal e As System.EventArgs) Handles PictureBox1.Click
    Dim Voice As SpeechLib.SpVoice
    Voice = New SpeechLib.SpVoice
    ' With default flags, SAPI's Speak call is synchronous, so the form does not respond to input
    ' until the phrase has finished.
    Voice.Speak("Hello - i am - Chef")

  End Sub

  Private Sub Button6_Click(ByVal sender As System.Object, _
     ByVal e As System.EventArgs) Handles Button6.Click
    MsgBox("Die Anzeige von --> Readme -- mehrzeiliges<-- ist beim Öffnen eventuell nicht im Ordner angezeigt, da  --Textseiten--, bitte im Verzeichnis unter -->alle Dateien<--  suchen")
    Dim d As New Drucken
    d.Show()

  End Sub

  Private Sub MonthCalendar1_DateChanged(ByVal sender As System.Object, _
     ByVal e As System.Windows.Forms.DateRangeEventArgs) _
     Handles MonthCalendar1.DateChanged

  End Sub

  Private Sub Label3_Click(ByVal sender As System.Object, _
     ByVal e As System.EventArgs) Handles Label3.Click
    ' The two boxes appear in sequence, and Bildansicht1 opens only after both are closed.
    MsgBox("hallo, es folgt ein mir wichtiger Hinweis.")
    MsgBox("Die Bildanzeige (Bilder öffnen unter Bild laden) ist unter Windows mit Vorschau-->Mauszeiger auf Bilddatei-->rechte Maustaste-->auf Vorschau-->Vorschauseiten wegclicken-->besser!")

    Dim t As New Bildansicht1
    t.Show()
  End Sub

  Private Sub PictureBox2_Click(ByVal sender As System.Object, _
     ByVal e As System.EventArgs) Handles PictureBox2.Click
    ' Writes the same text as zeitanzeige_Click, so clicking either the picture or the label
    ' refreshes the time.
    zeitanzeige.Text = "jetzt ist es " & Now.ToShortTimeString
  End Sub

  Private Sub Label5_Click(ByVal sender As System.Object, _
     ByVal e As System.EventArgs) Handles Label5.Click

    Dim t As New Textanzeige

    t.Show()

  End Sub

  Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click

    Dim a As New Install1
    ' Show opens the form modelessly, so this main window stays usable while the new one is open.
    a.Show()

  End Sub

  Private Sub Button7_Click_1(ByVal sender As System.Object, _
   ByVal e As System.EventArgs) Handles Button7.Click
    Dim t As New Form14
    t.Show()

  End Sub

  Private Sub Button8_Click(ByVal sender As System.Object, _
     ByVal e As System.EventArgs) Handles Button8.Click
    Dim s As New Form5
    s.Show()

  End Sub

  Private Sub Button9_Click(ByVal sender As System.Object, _
     ByVal e As System.EventArgs) Handles Button9.Click
    Dim l As New Form17
    l.Show()
  End Sub
End Class
