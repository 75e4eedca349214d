' A small working stand-in for the DevComponents DotNetBar controls, written from the program's
' uses (weldetra/src). Grid: the DataGridViewX grid and its column types are the Windows Forms
' DataGridView ones.

Namespace DevComponents.DotNetBar.Controls

    Public Class DataGridViewX
        Inherits DataGridView

        ''' <summary>In the row-selecting modes every row is marked, as in .NET: Mono's SelectAll marks
        ''' only the cells there, which leaves SelectedRows empty.</summary>
        Public Shadows Sub SelectAll()
            If SelectionMode = DataGridViewSelectionMode.RowHeaderSelect OrElse SelectionMode = DataGridViewSelectionMode.FullRowSelect Then
                For Each row As DataGridViewRow In Rows
                    row.Selected = True
                Next
            Else
                MyBase.SelectAll()
            End If
        End Sub
    End Class

    Public Class DataGridViewLabelXColumn
        Inherits DataGridViewTextBoxColumn
    End Class

    Public Class DataGridViewButtonXColumn
        Inherits DataGridViewButtonColumn
    End Class

    Public Class DataGridViewCheckBoxXColumn
        Inherits DataGridViewCheckBoxColumn

        Public Property Checked As Boolean
        Public Property CheckState As CheckState
        Public Property CheckValue As Object
    End Class

End Namespace
