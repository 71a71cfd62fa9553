' A rich text box with no scroll bars whose background is never painted, so the parent shows
' through behind the text.
Imports System.ComponentModel

Friend Class TransparentRichTextBox
    Inherits RichTextBox

#Region "Transparency"

    Public Sub New()
        ScrollBars = RichTextBoxScrollBars.None
    End Sub

    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim cp = MyBase.CreateParams
            ' This extra window style is added to whatever the base class already sets.
            cp.ExStyle = cp.ExStyle Or &H20
            Return cp
        End Get
    End Property

    ''' <summary>
    ''' Left empty so no background is drawn over what lies behind.
    ''' </summary>
    Protected Overrides Sub OnPaintBackground(pevent As PaintEventArgs)
    End Sub

    Protected Overrides Sub OnTextChanged(e As EventArgs)
        MyBase.OnTextChanged(e)
        If Me.Parent IsNot Nothing Then
            ' Because no background is painted, old text would stay visible. Refreshing the parent
            ' repaints the area underneath.
            Me.Parent.Refresh()
        End If
    End Sub

#End Region

End Class
