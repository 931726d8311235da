' Stand-in for user32.dll's SendMessage, which does not exist on Linux. It answers the two edit
' messages the forms send to their multiline text boxes, computing them from the TextBox itself:
' EM_GETLINECOUNT (&HBA) the number of lines as the box shows them, wrapped lines included, and
' EM_LINEINDEX (&HBB) the character index where zero-based line wParam starts (-1 if none).
Public Module User32

    Private Const EM_GETLINECOUNT As Integer = &HBA
    Private Const EM_LINEINDEX As Integer = &HBB

    Public Function SendMessage(ByVal hWnd As IntPtr, ByVal Msg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer
        Dim box As TextBoxBase = TryCast(Control.FromHandle(hWnd), TextBoxBase)
        If box Is Nothing Then Return 0
        Select Case Msg
            Case EM_GETLINECOUNT
                Return LineOf(box, box.TextLength) + 1
            Case EM_LINEINDEX
                If wParam < 0 Then wParam = LineOf(box, box.SelectionStart)
                If wParam > LineOf(box, box.TextLength) Then Return -1
                Return box.GetFirstCharIndexFromLine(wParam)
        End Select
        Return 0
    End Function

    ' The zero-based line that holds character index. GetLineFromCharIndex counts from 0 on .NET
    ' but from 1 under Mono, so the line of the first character is taken off.
    Private Function LineOf(ByVal box As TextBoxBase, ByVal index As Integer) As Integer
        Return box.GetLineFromCharIndex(index) - box.GetLineFromCharIndex(0)
    End Function

End Module
