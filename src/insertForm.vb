''' <summary>
''' Copies the dialog's fields into a new row of Form1's shared soups table, saves it through
''' Form1's adapter, has Form1 reload its records, then closes.
''' </summary>
Public Class insertForm
    Private Sub btnInsert_Click(sender As Object, e As EventArgs) Handles btnInsert.Click
        Dim newSoup As DataRow = Form1.DT.NewRow()
        newSoup.Item("Soupname") = txtSoupName.Text
        newSoup.Item("Cost") = txtSoupCost.Text
        newSoup.Item("Description") = txtSoupDescription.Text
        ' Yields a BID only because Shown bound ValueMember to BID before Insert can be clicked.
        newSoup.Item("BID") = cboDropDownBrand.SelectedValue
        Form1.DT.Rows.Add(newSoup)

        ' Saves before loadrecords so the refreshed list holds the new soup.
        Form1.DA.Update(Form1.DT)
        Form1.loadrecords()
        Me.Close()
    End Sub

    Private Sub insertForm_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        cboDropDownBrand.DataSource = Form1.DDLDT
        cboDropDownBrand.DisplayMember = "BrandName"
        cboDropDownBrand.ValueMember = "BID"
    End Sub
End Class
