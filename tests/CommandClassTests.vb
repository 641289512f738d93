Imports GA100Sample

''' <summary>
''' The line format's rules, as CommandClass builds and reads them for both programs.
''' </summary>
Public Class CommandClassTests
    Private Shared ReadOnly STX As Char = ChrW(2)
    Private Shared ReadOnly ETX As Char = ChrW(3)

    ''' <summary>
    ''' Drops STX and the four hex digits of box and port at the front, and the two sum digits and
    ''' ETX at the end; a 12-character frame such as STX 0102#W03A0 ETX leaves its 4-character text
    ''' #W03.
    ''' </summary>
    Private Shared Function Text(ByVal frame As Char()) As String
        Return New String(frame).Substring(5, frame.Length - 8)
    End Function

    <Fact>
    Public Sub CommandFrame_HasMasksTextAndSum()
        Dim cmd As New CommandClass(False, False)
        ' The sum digits are the low byte of the character-code sum of everything between STX and
        ' them: 0102#W03 adds to 416, which is 1A0 in hex, so A0.
        Assert.Equal(STX & "0102#W03A0" & ETX, New String(cmd.GetGangCommand(CommandClass.CommandList.PageWrite, 1, 2, 3, 0)))
        ' Abort takes no page, so the 1 passed here adds nothing; 800F#A adds to 322, hex 142,
        ' giving 42.
        Assert.Equal(STX & "800F#A42" & ETX, New String(cmd.GetGangCommand(CommandClass.CommandList.Abort, &H80, &HF, 1, 0)))
        ' Detect is sent with box and port 0000; 0000#D adds to 295, hex 127, giving 27.
        Assert.Equal(STX & "0000#D27" & ETX, New String(cmd.GetGangCommand(CommandClass.CommandList.Detect, 0, 0, 1, 0)))
    End Sub

    <Theory>
    <InlineData(CommandClass.CommandList.SelectPage, "#P12", "#P12FS")>
    <InlineData(CommandClass.CommandList.Write, "#R", "#RFS")>
    <InlineData(CommandClass.CommandList.PageWrite, "#W12", "#W12FS")>
    <InlineData(CommandClass.CommandList.VerifyEnable, "#V1", "#V1")>
    <InlineData(CommandClass.CommandList.VerifyDisable, "#V0", "#V0")>
    <InlineData(CommandClass.CommandList.Verify, "#VP12", "#VP12")>
    <InlineData(CommandClass.CommandList.CheckSum, "#SUM12", "#SUM12")>
    <InlineData(CommandClass.CommandList.SetBaudRate, "#COM2", "#COM2")>
    Public Sub CommandText_TakesPageParamAndOptionsOnlyWhereListed(ByVal command As CommandClass.CommandList, ByVal plain As String, ByVal withOptions As String)
        ' Page 12 goes in as two decimal digits, and the last argument 2 shows only in #COM2; with
        ' both options off, no letters follow.
        Assert.Equal(plain, Text(New CommandClass(False, False).GetGangCommand(command, 1, 1, 12, 2)))
        ' With both options on, only SelectPage, Write and PageWrite gain FS; the Verify, CheckSum
        ' and baud-rate commands stay as they were.
        Assert.Equal(withOptions, Text(New CommandClass(True, True).GetGangCommand(command, 1, 1, 12, 2)))
    End Sub

    <Fact>
    Public Sub UserCommand_IsTheTextBoxWithCrAndLfAsTicked()
        Dim box As New TextBox With {.Text = "AB"}
        Dim cr As New CheckBox With {.Checked = True}
        Dim lf As New CheckBox
        ' The user command is the text box's text, followed by CR and by LF as each box is ticked;
        ' the two options add nothing to it.
        Dim cmd As New CommandClass(True, True, New UserTextBoxClasas(box, cr, lf))
        Assert.Equal("AB" & vbCr, Text(cmd.GetGangCommand(CommandClass.CommandList.UserCommand, 1, 1, 1, 0)))
        ' Ticking LF on the same CommandClass changes the next frame, so the check boxes are read
        ' at each call.
        lf.Checked = True
        Assert.Equal("AB" & vbCrLf, Text(cmd.GetGangCommand(CommandClass.CommandList.UserCommand, 1, 1, 1, 0)))
    End Sub

    <Fact>
    Public Sub SentCommand_GivesBackMasksTextAndLowestBoxAndPort()
        Dim frame As New String(New CommandClass(False, False).GetGangCommand(CommandClass.CommandList.Abort, &H6, &HC, 1, 0))
        ' The overload without box and port arguments gives the values back as sent: 6 and 12.
        Dim com = CommandClass.GetISPCommandFromGangCommand(frame)
        Assert.Equal({6, 12}, {com.Box, com.Port})
        Assert.Equal("#A", com.Text)
        Dim box, port As Integer
        ' The ByRef overload gives the lowest set bit of each value, counted from 1: 6 is binary
        ' 110 and 12 is 1100, so box 2 and port 3.
        Assert.Equal("#A", CommandClass.GetISPCommandFromGangCommand(frame, box, port))
        Assert.Equal({2, 3}, {box, port})
        ' All-zero masks give 0 and 0, which the form's WriteEnd handler takes as no slot to
        ' write.
        CommandClass.GetISPCommandFromGangCommand(STX & "0000#D27" & ETX, box, port)
        Assert.Equal({0, 0}, {box, port})
    End Sub

    <Fact>
    Public Sub Reply_IsTakenApart()
        Dim text As String = Nothing
        Dim box, port As Integer
        Dim err As Char
        ' Box and port come back as sent, 2 and 9, and the flag comes back as its digit character,
        ' "4"c.
        CommandClass.GangRecieveToCommand(Reply(2, 9, 4, "NG1"), text, box, port, err)
        Assert.Equal("NG1", text)
        Assert.Equal({2, 9}, {box, port})
        Assert.Equal("4"c, err)
    End Sub

    <Fact>
    Public Sub Reply_ThatCantBeReadThrowsItsException()
        Dim good = Reply(1, 1, 0, "OK")
        Dim take = Sub(r As String) CommandClass.GangRecieveToCommand(r, "", 0, 0, "0"c)
        ' Broken copies of a good reply raise FormatDifferentException: one with no STX, one with
        ' no ETX, one with a box field of 0G, one with sum digits X1, and one too short to hold
        ' box, port, flag and sum.
        Assert.Throws(Of CommandClass.FormatDifferentException)(Sub() take(good.Substring(1)))
        Assert.Throws(Of CommandClass.FormatDifferentException)(Sub() take(good.Substring(0, good.Length - 1)))
        Assert.Throws(Of CommandClass.FormatDifferentException)(Sub() take(STX & "0G" & good.Substring(3)))
        Assert.Throws(Of CommandClass.FormatDifferentException)(Sub() take(good.Substring(0, good.Length - 3) & "X1" & ETX))
        Assert.Throws(Of CommandClass.FormatDifferentException)(Sub() take(STX & "01010" & ETX))
        ' With every field readable, sum digits of 00 that don't match the body raise
        ' SumDifferentException instead.
        Assert.Throws(Of CommandClass.SumDifferentException)(Sub() take(good.Substring(0, good.Length - 3) & "00" & ETX))
        ' Port &H10, which is 16, can be read but is out of range, so this reply gives
        ' PortNumberOutOfRangeException.
        Assert.Throws(Of CommandClass.PortNumberOutOfRangeException)(Sub() take(Reply(1, &H10, 0, "OK")))
    End Sub

    <Theory>
    <InlineData("OK", ISPStateClass.State.OK)>
    <InlineData("NG", ISPStateClass.State.NG)>
    <InlineData("BUSY", ISPStateClass.State.Busy)>
    <InlineData("ERR", ISPStateClass.State.Err)>
    Public Sub ISPComCheck_ReadsTheReplyText(ByVal reply As String, ByVal state As ISPStateClass.State)
        ' Each reply text maps to the lamp state of the same name; BUSY goes to Busy.
        Assert.Equal(state, CommandClass.ISPComCheck(reply))
    End Sub

    <Fact>
    Public Sub Ascii2Text_NamesControlCharsAndEndsEachFrameOnItsLine()
        ' STX, CR, LF and ETX are shown by name in angle brackets, 1B as two hex digits, and a CR
        ' LF follows each ETX so that the next STX starts a new line.
        Assert.Equal("<STX>A<CR><LF><1B><ETX>" & vbCrLf & "<STX>",
                     CommandClass.Ascii2Text(STX & "A" & vbCr & vbLf & ChrW(&H1B) & ETX & STX))
    End Sub
End Class
