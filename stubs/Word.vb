' Stand-in for the Microsoft Word host program that Procedures.SpellCheck drives (ProgId
' "Word.Application"). Word is not rebuilt: a document takes the clipboard's text on Paste,
' CheckSpelling leaves it as it is, and Copy puts it back on the clipboard, so the text makes the
' same round trip through the spell check as it would with Word, unchanged.
Namespace Word

    <System.Runtime.InteropServices.ProgId("Word.Application")>
    Public Class Application
        Public Property Visible As Boolean
        Public Property WindowState As Integer
        Public Property Top As Integer
        Public ReadOnly Property Documents As New Documents

        Public Sub Quit()
        End Sub
    End Class

    Public Class Documents
        Public Function Add() As Document
            Return New Document
        End Function
    End Class

    Public Class Document
        Public Property Saved As Boolean
        Public ReadOnly Property Content As New Range

        Public Sub Activate()
        End Sub

        Public Sub CheckSpelling()
        End Sub

        Public Sub Close()
        End Sub
    End Class

    Public Class Range
        Public Property Text As String = ""

        Public Sub Paste()
            Text = Clipboard.GetText()
        End Sub

        Public Sub Copy()
            Clipboard.SetDataObject(Text, True)
        End Sub
    End Class

End Namespace
