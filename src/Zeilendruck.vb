''' <summary>
''' Prints the lines that fit on the page; where lines are left, another page follows.
''' </summary>
Module Zeilendruck

    Public Sub Seite(ByVal Zeilen As Queue(Of String), ByVal Schrift As Font, ByVal e As PrintPageEventArgs)
        Dim y As Single = e.MarginBounds.Top
        Dim Hoehe As Single = Schrift.GetHeight(e.Graphics)
        Do While Zeilen.Count > 0 AndAlso y + Hoehe <= e.MarginBounds.Bottom
            e.Graphics.DrawString(Zeilen.Dequeue(), Schrift, Brushes.Black, e.MarginBounds.Left, y)
            y += Hoehe
        Loop
        e.HasMorePages = Zeilen.Count > 0
    End Sub
End Module
