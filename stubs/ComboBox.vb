' Stand-in for the MicroFour.StrataFrame combo box and its list population settings, which no package
' registry serves: only the members that ComboTesting's files call.

Namespace UI

    Public Enum ListPopulationType
        None
        BusinessObject
    End Enum

    Public Class ListPopulationSettings
        ''' <summary>The full name of the business object type, in any loaded assembly.</summary>
        Public Property BusinessObjectType As String
        ''' <summary>The fill method's name, then its parameter types, each followed by ";".</summary>
        Public Property MethodToExecute As String
        Public ReadOnly Property DisplayFieldNames As New List(Of String)
        Public Property FormatString As String
        ''' <summary>The drop-down's columns, split at "|".</summary>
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

            ''' <summary>One listed row: its text, its drop-down columns and its value.</summary>
            Public Class Item
                Public Property Text As String
                Public Property Parts As String()
                Public Property Value As Object
            End Class

            ''' <summary>At run time, lists the rows that the business object's fill method loads.</summary>
            Protected Overrides Sub OnCreateControl()
                MyBase.OnCreateControl()
                If Me.DesignMode OrElse Me.PopulationType <> ListPopulationType.BusinessObject Then Return
                Dim settings = Me.PopulationDataSourceSettings
                Dim boType = AppDomain.CurrentDomain.GetAssemblies().Select(Function(a) a.GetType(settings.BusinessObjectType)).First(Function(t) t IsNot Nothing)
                Dim bo As Business.BusinessLayer = Activator.CreateInstance(boType)
                CallByName(bo, settings.MethodToExecute.Split(";"c)(0), CallType.Method)
                Dim items As New List(Of Item)
                For Each row As DataRow In bo.CurrentDataTable.Rows
                    Dim values = settings.DisplayFieldNames.Select(Function(name) row(name)).ToArray()
                    items.Add(New Item With {
                        .Text = String.Format(settings.FormatString, values),
                        .Parts = settings.DropDownFormatString.Split("|"c).Select(Function(part) String.Format(part, values)).ToArray(),
                        .Value = row(settings.ValueMember)})
                Next
                If Me.UseMultiColumns Then Me.DrawMode = DrawMode.OwnerDrawFixed
                Me.DisplayMember = "Text"
                Me.ValueMember = "Value"
                Me.DataSource = items
            End Sub

            ''' <summary>Draws a listed row as its drop-down parts, each at its column's width.</summary>
            Protected Overrides Sub OnDrawItem(ByVal e As DrawItemEventArgs)
                e.DrawBackground()
                If e.Index < 0 Then Return
                Dim item As Item = Me.Items(e.Index)
                Dim left = e.Bounds.Left
                For i = 0 To Math.Min(item.Parts.Length, Me.Columns.Count) - 1
                    TextRenderer.DrawText(e.Graphics, item.Parts(i), e.Font, New Rectangle(left, e.Bounds.Top, Me.Columns(i).Width, e.Bounds.Height), e.ForeColor, TextFormatFlags.Left)
                    left += Me.Columns(i).Width
                Next
            End Sub
        End Class

    End Namespace

End Namespace
