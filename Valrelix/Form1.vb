Imports DevComponents.DotNetBar
Public Class Form1

    Private Sub Таблица1BindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Таблица1BindingNavigatorSaveItem.Click
        ' Validate first so a cell still being typed in is committed; EndEdit then pushes the
        ' current row into the dataset, or UpdateAll would miss it.
        Me.Validate()
        ' Mono's Validate commits no cell: the grid ends its edit itself.
        Me.Таблица1DataGridView.EndEdit()
        Me.Таблица1BindingSource.EndEdit()
        Try
            Me.TableAdapterManager.UpdateAll(Me.X_OfficeDataSet)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' ClearBeforeFill is set, so this replaces any rows already loaded.
        Me.Таблица1TableAdapter.Fill(Me.X_OfficeDataSet.Таблица1)

    End Sub

    Private Sub LatsNameToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LatsNameToolStripButton.Click
        Try
            Me.Таблица1TableAdapter.LatsName(Me.X_OfficeDataSet.Таблица1)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click


    End Sub

    Private Sub FillByLatsNameToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillByLatsNameToolStripButton.Click
        Try
            Me.Таблица1TableAdapter.FillByLatsName(Me.X_OfficeDataSet.Таблица1)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub Таблица1BindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles Таблица1BindingSource.ListChanged

        ' A new record is reported added twice, on "Add new" and again when it is committed, and Mono's
        ' DataGridView then shows it twice; once the grid is done with the change, it is bound anew.
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded Then
            Me.BeginInvoke(New MethodInvoker(AddressOf Me.ShowEachRecordOnce))
        End If

    End Sub

    Private Sub ShowEachRecordOnce()

        Dim cell As System.Drawing.Point = Me.Таблица1DataGridView.CurrentCellAddress
        If Me.Таблица1DataGridView.Rows.Count > Me.Таблица1BindingSource.Count Then
            Me.Таблица1BindingSource.ResetBindings(False)
            ' Binding anew moves to the first column: the user stays in the cell chosen.
            If cell.X >= 0 AndAlso cell.Y < Me.Таблица1DataGridView.Rows.Count Then
                Me.Таблица1DataGridView.CurrentCell = Me.Таблица1DataGridView(cell.X, cell.Y)
            End If
        End If

    End Sub

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles AddPasswordToolStripButton.Click

        ' Default instance: repeated clicks reuse one Form2 window.
        Form2.Show()

    End Sub
End Class
