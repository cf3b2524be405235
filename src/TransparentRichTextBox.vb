''' <summary>
''' The RichTextBox that every caption and briefing text uses. The window's transparent extended
''' style lets the form's background show through behind the text.
''' </summary>
Public Class TransparentRichTextBox
    Inherits System.Windows.Forms.RichTextBox

    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            Dim params As System.Windows.Forms.CreateParams = MyBase.CreateParams
            ' WS_EX_TRANSPARENT
            params.ExStyle = params.ExStyle Or &H20
            Return params
        End Get
    End Property
End Class
