' Stand-in for the MicroFour.StrataFrame form and control classes, which no package registry serves:
' only the members that ComboTesting's files call.

Namespace UI.Windows.Forms

    Public Class StandardForm
        Inherits Form

        Public Property PrimaryBusinessObject As Business.BusinessLayer
    End Class

    Public Class GradientFormHeader
        Inherits Control

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Property ParentContainer As ContainerControl
        Public Property PropertyToLocalize As String
    End Class

    Public Class MaintenanceFormToolStrip
        Inherits ToolStrip

        Public Sub New()
            MyBase.New(New ToolStripItem() {})
        End Sub

        Public Property ParentContainer As ContainerControl
        Public Property UseAlternateThemeColors As Boolean
    End Class

    Public Class Button
        Inherits System.Windows.Forms.Button

        Public Property ParentContainer As ContainerControl
    End Class

    Public Class MultiColumnItem
        Public Property Name As String
        Public Property Width As Integer
    End Class

End Namespace
