' Stand-in for the MicroFour.StrataFrame business object base, which no package registry serves:
' only the members that ComboTesting's files call.

Namespace Business

    Public Class BusinessLayer
        Inherits Component

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Property ParentContainer As ContainerControl
        Public Property SynchronizingObject As ISynchronizeInvoke
    End Class

End Namespace
