Namespace Usercontrols
Partial Class gradiant_button
    Inherits System.Windows.Forms.Button

    Private components As System.ComponentModel.IContainer

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If (disposing AndAlso components IsNot Nothing) Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    <DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Name = "outline_button"
        Size = New Size(62, 62)
    End Sub

End Class
End Namespace
