''' <summary>The history pages: their texts, and the buttons that lead from page to page.</summary>
Public Class SeitenTests
    Inherits Hilfen

    ''' <summary>Clicks knopf; its page must close and a window of type T be open.</summary>
    Private Shared Function Fuehrt(Of T As Form)(ByVal knopf As Button) As T
        ' Taken before the click, since the click closes this page; IsDisposed then shows it was
        ' closed, not just hidden.
        Dim seite = knopf.FindForm()
        knopf.PerformClick()
        Assert.True(seite.IsDisposed)
        ' Offen returns the last open window of type T, so the newly shown target is found even if
        ' an older one is open.
        Dim ziel = Offen(Of T)()
        Assert.NotNull(ziel)
        Return ziel
    End Function

    Private Shared Sub ZeigtTexte(ParamArray ByVal labels As Label())
        ' Each label must hold some text; an empty one fails the test.
        Assert.All(labels, Sub(l) Assert.NotEmpty(l.Text))
    End Sub

    <Fact>
    Public Sub StartPageLeadsToTheUgaritPage()
        Fuehrt(Of Global.Ugarit.ugarit)(Zeige(Of Form3)().Button9)
    End Sub

    <Fact>
    Public Sub UgaritPageShowsItsTextsAndOpensItsPages()
        Dim u = Zeige(Of Global.Ugarit.ugarit)()
        ZeigtTexte(u.Label7, u.Label8, u.Label9, u.Label10, u.Label11, u.Label17, u.Label23, u.Label27, u.Label28, u.Label30, u.Label31)
        Assert.Equal("Könige", Fuehrt(Of Form4)(u.Button9).Label16.Text)
        ' A fresh ugarit page is shown for each step, since each jump closes the page it starts
        ' from.
        Fuehrt(Of Form5)(Zeige(Of Global.Ugarit.ugarit)().Button1)
        Assert.Equal("Alphabet", Fuehrt(Of Form18)(Zeige(Of Global.Ugarit.ugarit)().Button4).Label16.Text)
        ' Five PictureBox controls sit directly on Form16; ones inside containers would not be
        ' counted.
        Assert.Equal(5, Fuehrt(Of Form16)(Zeige(Of Global.Ugarit.ugarit)().Button5).Controls.OfType(Of PictureBox)().Count())
        Fuehrt(Of Form3)(Zeige(Of Global.Ugarit.ugarit)().Button3)
    End Sub

    <Fact>
    Public Sub NeighboursPageLeadsToAssyriaAndTheHittites()
        Fuehrt(Of Form9)(Zeige(Of Form5)().Button1)
        Fuehrt(Of Form13)(Zeige(Of Form5)().Button4)
    End Sub

    <Fact>
    Public Sub AssyriaAndHittitesShowTheirTexts()
        Dim assur = Zeige(Of Form9)()
        ZeigtTexte(assur.Label5, assur.Label6, assur.Label12)
        Dim hatti = Zeige(Of Form13)()
        ZeigtTexte(hatti.Label2, hatti.Label4, hatti.Label5, hatti.Label8, hatti.Label9, hatti.Label10)
    End Sub

    ''' <summary>
    ''' Each call to Knopf shows a new page, so every button is clicked on its own fresh instance;
    ''' Button2 must close its page, and no successor is checked.
    ''' </summary>
    <Theory>
    <InlineData(GetType(Form4))>
    <InlineData(GetType(Form5))>
    <InlineData(GetType(Form9))>
    <InlineData(GetType(Form13))>
    <InlineData(GetType(Form16))>
    <InlineData(GetType(Form18))>
    Public Sub PagesLeadToUgaritAndToTheStartPage(ByVal seite As Type)
        Fuehrt(Of Global.Ugarit.ugarit)(Knopf(seite, "Button9"))
        Fuehrt(Of Form3)(Knopf(seite, "Button3"))
        Dim schliessen = Knopf(seite, "Button2")
        Dim f = schliessen.FindForm()
        schliessen.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub

    ''' <summary>Shows a new page of the given type and returns its button of that name.</summary>
    Private Shared Function Knopf(ByVal seite As Type, ByVal name As String) As Button
        Dim f = DirectCast(Activator.CreateInstance(seite), Form)
        f.Show()
        ' The search includes nested containers; with no match, indexing the empty result throws.
        Return DirectCast(f.Controls.Find(name, True)(0), Button)
    End Function
End Class
