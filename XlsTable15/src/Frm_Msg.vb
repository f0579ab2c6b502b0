' Exchanges window messages with a separate top-level window that it finds by the title in
' CadWindowTitle. On load it sends that window the handle of Txt_Msg, and the button sends the
' handles of Txt_Function and Txt_Result. Text that appears in Txt_Msg or Txt_List is acted on in
' their TextChanged handlers, which then clear the box. Closing the form quits oXL.XlsApp.
Partial Friend Class Frm_Msg
    Inherits System.Windows.Forms.Form
    Private Sub Cmd_SendMsg_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Cmd_SendMsg.Click
        On Error GoTo err_
        Dim mainHandle As Integer

        ' FindWindow returns 0 when no window has this title, so nothing is sent in that case.
        mainHandle = CInt(FindWindow(vbNullString, CadWindowTitle))
        If mainHandle <> 0 Then
            ' The text is set before the message goes out, so it is already in place when the
            ' handle is passed.
            Txt_Function.Text = "Hello,World!"
            SendMessage(mainHandle, &H4C9, CLng(Txt_Function.Handle), CLng(Txt_Result.Handle))
        End If

        Exit Sub
err_:
        MsgBox("Querying data fails.", MsgBoxStyle.Critical, "AutoXlsTable")
    End Sub
    Private Sub Frm_Msg_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        On Error GoTo err_
        Dim mainHandle As Integer

        mainHandle = CInt(FindWindow(vbNullString, CadWindowTitle))
        If mainHandle <> 0 Then
            ' Only the handle of Txt_Msg is passed here, and the last argument is 0.
            SendMessage(mainHandle, &H4CC, CLng(Txt_Msg.Handle), 0)
        End If

        Exit Sub
err_:
        MsgBox("Querying data fails.", MsgBoxStyle.Critical, "AutoXlsTable")
    End Sub

    Private Sub Frm_Msg_FormClosed(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        On Error Resume Next
        ' Because of Resume Next, closing still completes if this call fails.
        oXL.XlsApp.Quit()
    End Sub

    Private Sub Txt_Msg_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Txt_Msg.TextChanged
        On Error Resume Next
        ' When the trimmed text is exactly the marker, both calls get False. Clearing the box
        ' raises TextChanged again, and an empty string matches neither branch.
        If Trim(Txt_Msg.Text) = "{40818618-BF95-483b-9919-1B2B5467EA4E}" Then
            SetDateAndNumHAlign(False)
            TransAllDataToAcad(False)
            Txt_Msg.Text = ""
        ElseIf InStr(1, Trim(Txt_Msg.Text), "{40818618-BF95-483b-9919-1B2B5467EA4E}", CompareMethod.Text) > 0 Then
            SetDateAndNumHAlign(True)
            TransAllDataToAcad(True)
            Txt_Msg.Text = ""
        End If
    End Sub

    Private Sub Txt_List_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Txt_List.TextChanged
        On Error Resume Next
        ' Clearing the box below raises TextChanged again; that empty text is not a reply.
        If Txt_List.Text = "" Then Exit Sub
        List_Result.Items.Add(Txt_List.Text)
        Txt_List.Text = ""
    End Sub
End Class
