''' <summary>
''' Downloads the page at the entered address, removes script and style blocks and all tags, decodes
''' entities, and counts lowercase letter runs of three or more that are not in the common-word
''' list. The ten most frequent are shown in the list box as "word (count)", ties in ordinal order.
''' A blank address or any download error leaves one message line instead.
''' </summary>
Public Class frmTopKeywords
    ''' <summary>
    ''' Matches are lowercased before lookup, so entries here must be lowercase to exclude anything.
    ''' </summary>
    Dim global_sCommonWords() As String = {"the", "and", "for", "with", "that", "this", "are", "was", "you", "from", "have", "not", "but", "all", "can", "your", "will", "has", "its", "our", "they", "their"}

    Private Sub btnGetKeywords_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetKeywords.Click
        Dim sUrl As String = txtUrl.Text.Trim()
        ' Cleared first so each click shows only this run's keywords or message.
        lstKeywords.Items.Clear()
        If sUrl = "" Then
            lstKeywords.Items.Add("Please enter a web page address.")
            Exit Sub
        End If
        Try
            Using client As New System.Net.WebClient()
                lstKeywords.Items.AddRange(GetTopKeywords(client.DownloadString(sUrl)))
            End Using
        Catch ex As Exception
            lstKeywords.Items.Add("Could not read the page: " & ex.Message)
        End Try
    End Sub

    Public Function GetTopKeywords(ByVal sHtml As String) As String()
        ' Runs before the general tag strip so script and style text is never counted; \1 ties the
        ' closing tag to the opening name and Singleline lets .*? span lines.
        Dim sText As String = Regex.Replace(sHtml, "<(script|style)\b.*?</\1\s*>", " ", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
        ' Tags become spaces so neighbouring words don't merge; decoding comes after, so decoded
        ' &lt; text is not taken for a tag.
        sText = System.Net.WebUtility.HtmlDecode(Regex.Replace(sText, "<[^>]*>", " "))
        Dim counts As New Dictionary(Of String, Integer)
        For Each m As Match In Regex.Matches(sText.ToLower(), "\p{L}+")
            If m.Value.Length >= 3 AndAlso Array.IndexOf(global_sCommonWords, m.Value) < 0 Then
                counts(m.Value) = If(counts.ContainsKey(m.Value), counts(m.Value), 0) + 1
            End If
        Next
        ' Equal counts sort by key, so banana (2) precedes cherry (2).
        Return counts.OrderByDescending(Function(kv) kv.Value).ThenBy(Function(kv) kv.Key, StringComparer.Ordinal) _
            .Take(10).Select(Function(kv) kv.Key & " (" & kv.Value & ")").ToArray()
    End Function
End Class
