''' <summary>
''' One character's PCData row, every column of it, for editing, with the item list beside it. OK
''' writes the changed values back into the row.
''' </summary>
Public Class frmPCData
    Private m_Row As PCDatas.PCDataRow

    Public Sub New(ByVal Eno As Integer, ByVal pcd As PCDatas.PCDataDataTable, ByVal itd As PCDatas.ItemListDataTable)
        InitializeComponent()
        Me.Text = "ENo." & Eno
        m_Row = pcd.Select(String.Format("Eno={0}", Eno))(0)
        For Each col As DataColumn In pcd.Columns
            dgvPCData.Rows.Add(col.ColumnName, m_Row(col).ToString)
        Next
        dgvItem.DataSource = itd
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Try
            For Each r As DataGridViewRow In dgvPCData.Rows
                Dim value As String = r.Cells(1).Value & ""
                If value = m_Row(r.Index).ToString Then Continue For
                m_Row(r.Index) = IIf(value = "", DBNull.Value, value)
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Me.DialogResult = DialogResult.None
        End Try
    End Sub
End Class
