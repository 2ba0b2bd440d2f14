Imports Jalmetix.Client.IMAP
Imports Xunit

Public Class MailTests
    <Fact>
    Public Sub Search_response_gives_the_message_ids_and_an_empty_list_when_none_match()
        ' The ids come in order from the untagged SEARCH line, not the tagged OK line; a bare
        ' SEARCH line, as below, gives an empty list, not null.
        Dim found As New ImapSearchResponse(New ImapResponse("* SEARCH 4 17 23" & vbCrLf & "a1 OK SEARCH completed"), "SEARCH")
        Assert.Equal(New List(Of Long) From {4, 17, 23}, found.ParseSearchIds())
        Dim none As New ImapSearchResponse(New ImapResponse("* SEARCH" & vbCrLf & "a2 OK SEARCH completed"), "SEARCH")
        Assert.Empty(none.ParseSearchIds())
    End Sub
End Class
