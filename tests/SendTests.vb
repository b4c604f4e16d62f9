''' <summary>
''' Odoslať: the batch is sent to the stand-in server, which keeps it and returns a receipt.
''' </summary>
Public Class SendTests

    ''' <summary>
    ''' Starts the server, opens the Dôvera editor from a new main window, saves a two-row batch and
    ''' sends it, returning the message SendBatch gives. The server is killed in Finally, so it
    ''' stops even when a step inside throws.
    ''' </summary>
    Private Function Send(ByVal login As String, ByVal password As String, ByVal received As String) As String
        Dim server As Process = StartServer("2.35.0", "O", received)
        Try
            Using main As frmMainWindow = StartMain()
                Dim editor As frmHospitalizacie3 = OpenEditor(main)
                SaveNewBatch(editor, "NOVAK JAN", "KRATKA EVA")
                ' Returning inside Using still disposes the main window, and that happens before
                ' Finally kills the server.
                Return editor.SendBatch("davka.901", login, password)
            End Using
        Finally
            server.Kill()
        End Try
    End Function

    <Fact>
    Public Sub ABatchSentArrivesWithItsNameAndTheReceiptLandsInExport()
        Prepare()
        Dim received As String = IO.Path.Combine(Folder, "received")
        ' lekar/heslo is the one account StartServer registers, so this login is accepted.
        Dim message As String = Send("lekar", "heslo", received)
        Dim receipt As String = IO.Path.Combine(Folder, "Export", "davka.901.potvrdenie.txt")
        Assert.Equal("Dávka davka.901 bola odoslaná. Potvrdenie je uložené v súbore " & Folder & "\Export\davka.901.potvrdenie.txt", message)
        ' The server keeps the batch under its own name. The three lines are the header plus the
        ' two saved rows; the header carries the PZS that Prepare wrote and the Dôvera code 24.
        Dim lines() As String = IO.File.ReadAllLines(IO.Path.Combine(received, "davka.901"))
        Assert.Equal(3, lines.Length)
        Assert.StartsWith("901|N|P12345|24|", lines(0))
        ' lines(2) is the second row, KRATKA EVA, because lines(0) is the header.
        Assert.Contains("|KRATKA EVA|", lines(2))
        Assert.Contains("Počet riadkov: 3", IO.File.ReadAllText(receipt))
    End Sub

    <Fact>
    Public Sub AWrongPasswordSendsNothing()
        Prepare()
        Dim received As String = IO.Path.Combine(Folder, "refused")
        ' "zle" is not the account's password, so the server refuses the login.
        Assert.Equal("Prihlásenie bolo odmietnuté. Dávka nebola odoslaná.", Send("lekar", "zle", received))
        ' GetFiles throws on a missing folder, so this also requires the refused folder to exist,
        ' holding no file.
        Assert.Empty(IO.Directory.GetFiles(received))
        Assert.Empty(IO.Directory.GetFiles(IO.Path.Combine(Folder, "Export")))
    End Sub

End Class
