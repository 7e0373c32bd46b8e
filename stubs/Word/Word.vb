' Stands in for Microsoft.Office.Interop.Word (Word's spelling and grammar check), which is not available here.
' Word itself is not rebuilt: a document takes the text pasted into it from the clipboard and copies it back,
' and CheckSpelling / CheckGrammar find nothing to correct, so the text comes back unchanged.

Namespace Global.Microsoft.Office.Interop.Word

    Public Class Application
        Public ReadOnly Property Documents As New Documents
        Public Property Visible As Boolean
        Public Property WindowState As Integer
        Public Property Top As Integer

        Public Sub Quit(Optional ByVal SaveChanges As Object = Nothing)
        End Sub
    End Class

    Public Class Documents
        Public Function Add() As Document
            Return New Document
        End Function
    End Class

    Public Class Document
        Friend Text As String = ""

        Public Sub New()
            Content = New Range(Me)
        End Sub

        Public ReadOnly Property Content As Range
        Public Property Saved As Boolean

        Public Sub Activate()
        End Sub

        Public Sub CheckSpelling()
        End Sub

        Public Sub CheckGrammar()
        End Sub

        Public Sub Close()
        End Sub
    End Class

    Public Class Range
        Private ReadOnly doc As Document

        Friend Sub New(ByVal owner As Document)
            doc = owner
        End Sub

        Public Sub Paste()
            doc.Text = System.Windows.Forms.Clipboard.GetText()
        End Sub

        Public Sub Copy()
            If doc.Text <> "" Then System.Windows.Forms.Clipboard.SetText(doc.Text)
        End Sub
    End Class

End Namespace
