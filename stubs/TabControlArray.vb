' Stand-in for Microsoft.VisualBasic.Compatibility.VB6.TabControlArray: the VB6 compatibility
' library is not to be had here. It holds the members that the form designer calls, and no more.
Namespace Global.Microsoft.VisualBasic.Compatibility.VB6

    Public Class TabControlArray
        Inherits System.ComponentModel.Component
        Implements System.ComponentModel.ISupportInitialize

        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

    End Class

End Namespace
