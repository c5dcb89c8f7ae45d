''' <summary>
''' Drives the forms only through their named controls: Click shows a form, fills a text box and
''' presses a button, and Keywords does this on the keyword form and returns the list box lines. The
''' tests cover a refused registration code, keywords of a temporary HTML file read through a file
''' URI, a blank address and a missing file.
''' </summary>
Public Class FormTests

    Private Shared Function Click(ByVal form As Form, ByVal sText As String, ByVal sBox As String, ByVal sButton As String) As Form
        ' Shown first so the button is visible and can take the click.
        form.Show()
        ' The string indexer finds only controls placed directly on the form.
        form.Controls(sBox).Text = sText
        CType(form.Controls(sButton), Button).PerformClick()
        Return form
    End Function

    Private Shared Function Keywords(ByVal sUrl As String) As String()
        Using form As Form = Click(New TopKeywords.frmTopKeywords(), sUrl, "txtUrl", "btnGetKeywords")
            Return CType(form.Controls("lstKeywords"), ListBox).Items.Cast(Of String)().ToArray()
        End Using
    End Function

    <Fact>
    Public Sub WrongRegistrationCodeIsRefused()
        Using form As Form = Click(New TopKeywords.frmRegister(), "wrong-code-123", "txtRegistrationCode", "btnSubmit")
            Assert.Equal("INVALID Registration Code", form.Controls("txtRegistrationCode").Text)
            Assert.True(form.Visible)
            Assert.Empty(Application.OpenForms.OfType(Of TopKeywords.frmTopKeywords)())
        End Using
    End Sub

    <Fact>
    Public Sub ListsTopTenKeywordsOfPage()
        ' A local file served by file URI lets WebClient read the page without a network.
        Dim sFile As String = Path.GetTempFileName()
        File.WriteAllText(sFile, "<html><head><title>Apple apple</title><style>p { color: banana; }</style>" &
            "<script>var zebra = 'zebra';</script></head><body><p class=""hidden"">The apple and the cherry &amp; cherry, with that apple." &
            "</p><p>Banana? no: banana kiwi lemon mango melon olive peach pear plum</p></body></html>")
        Try
            ' Apple counts 4: two in the title, two in the body; zebra and the style's banana are
            ' stripped, the, and, with, that are common words, no is too short. Of the eight
            ' single words, plum sorts last and falls outside the ten.
            Assert.Equal({"apple (4)", "banana (2)", "cherry (2)", "kiwi (1)", "lemon (1)", "mango (1)", "melon (1)", "olive (1)", "peach (1)", "pear (1)"},
                         Keywords(New Uri(sFile).AbsoluteUri))
        Finally
            File.Delete(sFile)
        End Try
    End Sub

    <Fact>
    Public Sub EmptyAddressReadsNothing()
        Assert.Equal({"Please enter a web page address."}, Keywords("  "))
    End Sub

    <Fact>
    Public Sub UnreadablePageShowsItsError()
        ' The file does not exist, so the download throws and the handler shows its one message.
        Dim lines As String() = Keywords(New Uri(Path.Combine(Path.GetTempPath(), "no-such-page.html")).AbsoluteUri)
        Assert.Single(lines)
        Assert.StartsWith("Could not read the page: ", lines(0))
    End Sub
End Class
