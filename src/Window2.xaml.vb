Imports System.Windows
Imports System.Windows.Markup


Partial Public Class Window2

End Class
