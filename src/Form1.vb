Imports System.Data
Imports System.Data.SqlClient
Imports System.Data.OleDb

Public Class Form1
    'Creats instances of data adapter and command builder
    Public conn As New OleDbConnection
    Public connString As String
    Public DA As OleDbDataAdapter
    ''' <summary>
    ''' The command builder derives the INSERT, UPDATE and DELETE commands that DA.Update uses
    ''' from the soups select.
    ''' </summary>
    Public CB As OleDbCommandBuilder
    Public DT As New DataTable
    Public DDLDA As OleDbDataAdapter
    Public DDLDT As New DataTable

    ''' <summary>
    ''' Index into DT.Rows; Prev and Next are enabled only while the move stays between 0 and the
    ''' last row.
    ''' </summary>
    Public position As Integer
    Private numRecords As Integer

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim connString As String
        Dim BackSlashLoc As Integer
        Dim connPath As String
        Dim appPath As String
        position = 0
        appPath = Application.ExecutablePath()
        BackSlashLoc = appPath.LastIndexOf("\")
        ' LastIndexOf is zero-based and Mid is one-based, so adding 1 keeps the trailing
        ' backslash: for "C:\App\soup.exe" the index is 6 and Mid keeps "C:\App\".
        connPath = Mid(appPath, 1, BackSlashLoc + 1)
        connString = connPath & "soups.mdb"
        ' Set up Connection
        conn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & connString & ";"
        ' The connection stays open for the form's life and is closed in Form1_FormClosed; both
        ' adapters use it.
        conn.Open()
        'Fill data adapter
        DA = New OleDbDataAdapter("Select * from soups", conn)
        'create command builder
        CB = New OleDb.OleDbCommandBuilder(DA)
        'Instantiate a new data adapter for the drop down box 
        DDLDA = New OleDbDataAdapter("Select * from Brands", conn)
        'Assign the Data Adapter to the Data Table
        DDLDA.Fill(DDLDT)
        'Assign the ddl to the datatable
        cboDropDownBrand.DataSource = DDLDT
        ' The brand list must be bound before loadrecords runs, because showRecords picks the
        ' brand by setting SelectedValue to the row's BID.
        cboDropDownBrand.DisplayMember = "BrandName"
        cboDropDownBrand.ValueMember = "BID"
        'Load Data
        loadrecords()
    End Sub

    ''' <summary>
    ''' Resets to the first record, so after a delete the view always returns to the start.
    ''' </summary>
    Public Sub loadrecords()
        'set start position
        position = 0
        'clear dt
        DT.Clear()
        'fill dt
        DA.Fill(DT)
        'show records
        showRecords()
    End Sub

    Private Sub Form1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        'close connection
        conn.Close()
        'Dispose connection
        conn.Dispose()
    End Sub

    Private Sub btnInsert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInsert.Click
        'Show form to insert
        Dim insert As New insertForm
        insert.ShowDialog()
    End Sub

    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        position -= 1
        showRecords()
    End Sub

    Public Sub showRecords()
        'diables or enables the next and previous button based on the current position in the list
        If position > 0 Then
            btnPrev.Enabled = True
        Else
            btnPrev.Enabled = False
        End If
        ' With one row, 0 < 0 is false so Next is disabled; with no rows both buttons end up
        ' disabled before the early exit below.
        If position < DT.Rows.Count - 1 Then
            btnNext.Enabled = True
        Else
            btnNext.Enabled = False
        End If

        'nothing to show when the table is empty
        If DT.Rows.Count = 0 Then Exit Sub

        'load the record
        txtSoupName.Text = DT.Rows(position)("Soupname")
        txtSoupCost.Text = DT.Rows(position)("Cost")
        txtSoupDesc.Text = DT.Rows(position)("Description")
        cboDropDownBrand.SelectedValue = DT.Rows(position)("BID")
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        position += 1
        showRecords()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click, DeleteRecordToolStripMenuItem.Click
        'nothing to delete when the table is empty
        If DT.Rows.Count = 0 Then Exit Sub
        'delete record
        DT.Rows(position).Delete()
        'updating database with changes
        DA.Update(DT)
        'reload the datatable
        loadrecords()
    End Sub
    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        'nothing to update when the table is empty
        If DT.Rows.Count = 0 Then Exit Sub
        'show the update form
        updateForm.ShowDialog()
    End Sub
    Private Sub UpdateRecordToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateRecordToolStripMenuItem.Click
        'nothing to update when the table is empty
        If DT.Rows.Count = 0 Then Exit Sub
        'show the update record form
        updateForm.ShowDialog()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        'This line of code only finishes the application, it will take care of closing the form that theis Menu Bar coding is on.
        End
    End Sub

    Private Sub InsertRecordToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InsertRecordToolStripMenuItem.Click
        'Sets "insert" as an insertForm.
        Dim insert As New insertForm
        'This code shows insertForm.vb
        insert.ShowDialog()
    End Sub

    Private Sub HelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click
        'This shows the 'about" form.
        Dim Help As New about
        'This code shows about.vb
        Help.ShowDialog

    End Sub
End Class
