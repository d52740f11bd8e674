''' <summary>
''' Edits the Form1.DT row at Form1.position: on showing, it fills the brand list from Form1.DDLDT
''' and the fields from that row, and on update it writes them back, saves through Form1.DA, reloads
''' Form1 and closes.
''' </summary>
Public Class updateForm
    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        Form1.DT.Rows.Item(Form1.position).Item("Soupname") = txtSoupName.Text
        Form1.DT.Rows.Item(Form1.position).Item("Cost") = txtSoupCost.Text
        Form1.DT.Rows.Item(Form1.position).Item("Description") = txtSoupDescription.Text
        ' SelectedValue yields the BID column because ValueMember is set on show.
        Form1.DT.Rows.Item(Form1.position).Item("BID") = cboDropDownBrand.SelectedValue

        Form1.DA.Update(Form1.DT)
        Form1.loadrecords()
        Me.Close()
    End Sub

    Private Sub updateForm_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        cboDropDownBrand.DataSource = Form1.DDLDT
        cboDropDownBrand.DisplayMember = "BrandName"
        cboDropDownBrand.ValueMember = "BID"

        ' This must follow the DataSource and ValueMember setup, or there are no items to match
        ' the BID against.
        cboDropDownBrand.SelectedValue = Form1.DT.Rows.Item(Form1.position).Item("BID")

        txtSoupName.Text = Form1.DT.Rows.Item(Form1.position).Item("Soupname")
        txtSoupCost.Text() = Form1.DT.Rows.Item(Form1.position).Item("Cost")
        txtSoupDescription.Text() = Form1.DT.Rows.Item(Form1.position).Item("Description")
    End Sub
End Class
