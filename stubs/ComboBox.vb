' Stand-in for the MicroFour.StrataFrame combo box and its list population settings, which no package
' registry serves: only the members that ComboTesting's files call.

Namespace UI

    Public Enum ListPopulationType
        None
        BusinessObject
    End Enum

    Public Class ListPopulationSettings
        Public Property BusinessObjectType As String
        Public Property MethodToExecute As String
        Public ReadOnly Property DisplayFieldNames As New List(Of String)
        Public Property FormatString As String
        Public Property DropDownFormatString As String
        Public Property ValueMember As String
    End Class

    Namespace Windows.Forms

        Public Class ComboBox
            Inherits System.Windows.Forms.ComboBox

            Public Property ParentContainer As ContainerControl
            Public Property BusinessObjectEvaluated As Boolean
            Public ReadOnly Property Columns As New List(Of MultiColumnItem)
            Public Property PopulationDataSourceSettings As New ListPopulationSettings
            Public Property PopulationType As ListPopulationType
            Public Property UseMultiColumns As Boolean
        End Class

    End Namespace

End Namespace
