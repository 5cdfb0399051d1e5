' Each job of the start window: a word in its input, its button pressed, then which forms are open.
Public Class AnswerTests

    ''' <summary>
    ''' A new cookiemonster is made by SetUp before every test, so no state carries between cases.
    ''' </summary>
    Private start As cookiemonster

    <SetUp>
    Public Sub ShowStart()
        start = New cookiemonster
        ' Show is needed so the window enters Application.OpenForms, which IsOpen and CloseAll
        ' read.
        start.Show()
    End Sub

    <TearDown>
    Public Sub CloseAll()
        ' ToList copies the list first, since closing a form removes it from OpenForms during the
        ' loop.
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
        Next
    End Sub

    Private Sub Give(ByVal word As String)
        ' The indexer finds controls by name and returns Nothing if none matches.
        start.Controls("input").Text = word
        CType(start.Controls("give"), Button).PerformClick()
    End Sub

    Private Function IsOpen(Of T As Form)() As Boolean
        ' Matches by type, so any open instance counts, including ones opened earlier in the same
        ' test.
        Return Application.OpenForms.OfType(Of T)().Any()
    End Function

    <Test>
    Public Sub StartShowsItsInputAndButton()
        Assert.IsNotNull(start.BackgroundImage)
        Assert.IsNotNull(start.Icon)
        Assert.AreEqual("Give me a Cookie !", start.Text)
        Assert.IsTrue(start.Controls("input").Visible)
        Assert.AreEqual("Give me a Cookie!", start.Controls("give").Text)
    End Sub

    <TestCase("cookie"), TestCase("COOKIE"), TestCase("Cookie")>
    Public Sub CookieShowsYumAndClosesStart(ByVal word As String)
        Give(word)
        Assert.IsTrue(IsOpen(Of yum)())
        Assert.IsFalse(IsOpen(Of cookiemonster)())
    End Sub

    <TestCase("fruit"), TestCase("FRUIT"), TestCase("Fruit")>
    Public Sub FruitShowsWthBesideStart(ByVal word As String)
        Give(word)
        Assert.IsTrue(IsOpen(Of wth)())
        Assert.IsTrue(IsOpen(Of cookiemonster)())
    End Sub

    <Test>
    Public Sub OtherSpellingShowsNocookieBesideStart()
        ' This mixed casing must not be accepted as cookie.
        Give("cOOkie")
        Assert.IsTrue(IsOpen(Of nocookie)())
        Assert.IsTrue(IsOpen(Of cookiemonster)())
    End Sub

    <TestCase("delete"), TestCase("DELETE"), TestCase("Delete")>
    Public Sub DeleteShowsDelcookieWhoseOKQuits(ByVal word As String)
        ' Giving fruit first leaves wth open, so a final count of zero shows OK also closed wth.
        Give("fruit")
        Give(word)
        ' Single throws unless exactly one delcookie is open.
        Dim del As delcookie = Application.OpenForms.OfType(Of delcookie)().Single()
        Assert.IsNotNull(CType(del.Controls("PictureBox1"), PictureBox).Image)
        Assert.IsFalse(IsOpen(Of cookiemonster)())
        CType(del.Controls("OK_Button"), Button).PerformClick()
        Assert.AreEqual(0, Application.OpenForms.Count)
    End Sub
End Class
