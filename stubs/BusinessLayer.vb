' Stand-in for the MicroFour.StrataFrame business object base, which no package registry serves:
' only the members that ComboTesting's files call. Its fill methods load rows from PostgreSQL through
' Npgsql, on the "Default" connection string of the program's App.config.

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

        ''' <summary>The rows that the last fill loaded.</summary>
        Public Property CurrentDataTable As New DataTable

        ''' <summary>Replaces CurrentDataTable with the rows that the query returns.</summary>
        Protected Sub FillDataTable(ByVal sql As String)
            Dim table As New DataTable
            Using adapter As New NpgsqlDataAdapter(sql, ConfigurationManager.ConnectionStrings("Default").ConnectionString)
                adapter.Fill(table)
            End Using
            Me.CurrentDataTable = table
        End Sub
    End Class

End Namespace
