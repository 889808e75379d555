' Stand-in for Softgroup NetResize, the licensed component that rescales a form's controls with the
' form. Its licence stays in force: the stand-in accepts no key, so it never resizes anything and
' the layout stays as designed.
Namespace Softgroup.NetResize
    Public Class NetResize
        Inherits Component
        Implements ISupportInitialize

        Public Property ParentControl As Control

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public NotInheritable Class License
        Public Shared Property LicenseName As String
        Public Shared Property LicenseUser As String
        Public Shared Property LicenseKey As String
    End Class
End Namespace
