''' <summary>
''' Base of the tests: forms are driven as the user would, and every window a test opened is
''' closed after it.
''' </summary>
Public MustInherit Class Hilfen
    Implements IDisposable

    ''' <summary>The folder of the test and the program, with the program's data files.</summary>
    Protected Shared ReadOnly Ordner As String = AppDomain.CurrentDomain.BaseDirectory

    ''' <summary>Creates a window and shows it, as its opener does.</summary>
    Protected Shared Function Zeige(Of T As {Form, New})() As T
        Dim f As New T
        f.Show()
        Return f
    End Function

    ''' <summary>Clicks a control that has no PerformClick, such as a label or a picture.</summary>
    Protected Shared Sub Klick(ByVal c As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    ''' <summary>The open window of type T that was shown last, Nothing where none is open.</summary>
    Protected Shared Function Offen(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().LastOrDefault()
    End Function

    ''' <summary>
    ''' Runs aktion and answers every message box that it shows with OK; returns their texts in order.
    ''' </summary>
    Protected Shared Function Meldungen(ByVal aktion As Action) As List(Of String)
        Dim texte As New List(Of String)
        Dim uhr As New Timer With {.Interval = 50}
        AddHandler uhr.Tick, Sub()
                                 For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                                     texte.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
                                     box.Close()
                                 Next
                             End Sub
        uhr.Start()
        Try
            aktion()
        Finally
            uhr.Dispose()
        End Try
        Return texte
    End Function

    ''' <summary>Answers an open-file dialog with datei, as the user's "Öffnen" does.</summary>
    Protected Shared Sub Waehlen(ByVal dialog As FileDialog, ByVal datei As String)
        dialog.FileName = datei
        GetType(FileDialog).GetMethod("OnFileOk", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(dialog, {New ComponentModel.CancelEventArgs})
    End Sub

    ''' <summary>Prints the document's pages onto bitmaps; returns how many lines of text they hold.</summary>
    Protected Shared Function GedruckteZeilen(ByVal dokument As Drawing.Printing.PrintDocument, ByVal drucken As Button) As Integer
        Dim seiten As New Bitmaps
        dokument.PrintController = seiten
        drucken.PerformClick()
        Return seiten.Bilder.Sum(AddressOf Zeilen)
    End Function

    ''' <summary>
    ''' Counts the bands of pixel rows with ink; bands under three rows, such as the dots of an
    ''' umlaut above a capital, are not lines.
    ''' </summary>
    Private Shared Function Zeilen(ByVal bild As Drawing.Bitmap) As Integer
        Dim anzahl = 0, hoehe = 0
        For y = 0 To bild.Height - 1
            Dim zeile = y
            If Enumerable.Range(0, bild.Width).Any(Function(x) bild.GetPixel(x, zeile).R < 128) Then
                hoehe += 1
                If hoehe = 3 Then anzahl += 1
            Else
                hoehe = 0
            End If
        Next
        Return anzahl
    End Function

    Private Class Bitmaps
        Inherits Drawing.Printing.PrintController

        Public ReadOnly Bilder As New List(Of Drawing.Bitmap)

        Public Overrides Function OnStartPage(ByVal document As Drawing.Printing.PrintDocument, ByVal e As Drawing.Printing.PrintPageEventArgs) As Drawing.Graphics
            Dim bild As New Drawing.Bitmap(e.PageBounds.Width, e.PageBounds.Height)
            Bilder.Add(bild)
            Dim g = Drawing.Graphics.FromImage(bild)
            g.Clear(Drawing.Color.White)
            Return g
        End Function
    End Class

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
        Next
    End Sub
End Class
