''' <summary>
''' A form whose only setup is titling itself Satellite on construction.
''' </summary>
Public Class Dialog1
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Me.Text = "Satellite"
    End Sub
End Class
