Option Strict Off
Option Explicit On
Partial Public Class Form4
    Inherits System.Windows.Forms.Form
End Class
