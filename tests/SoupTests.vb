' Drives Form1 as the program does, through its default instance, on a fresh soups.mdb made
' from the shipped script in a folder of its own.
Public Class SoupTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test gets its own random temp folder and
    ''' a database freshly built from the script.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private main As Form1

    Public Sub New()
        Directory.CreateDirectory(folder)
        ' Execute and Soups open the relative path soups.mdb, which then resolves into this
        ' folder.
        Environment.CurrentDirectory = folder
        ' Running the script creates soups.mdb, which must exist because the OleDbConnection in
        ' stubs/OleDb.vb opens with FailIfMissing.
        Execute(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "soups.sql")))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If main IsNot Nothing Then main.Close()
        ' Leaves the folder before deleting it recursively, database included.
        Environment.CurrentDirectory = Path.GetTempPath()
        Directory.Delete(folder, True)
    End Sub

    Private Sub Start()
        ' The default instance is the one insertForm reaches as Form1, so dialogs and assertions
        ' share its DT and controls.
        main = My.MyProject.Forms.Form1
        main.Show()
    End Sub

    Private Sub Execute(sql As String)
        Using conn As New SqliteConnection("Data Source=soups.mdb")
            conn.Open()
            Using cmd As New SqliteCommand(sql, conn)
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Private Function Soups() As DataTable
        Dim table As New DataTable
        ' Reads the file, not Form1's DT, so asserts see what was saved; ordering by SID fixes row
        ' indexes, so Rows(1) is the second soup.
        Using adapter As New SqliteDataAdapter("SELECT SoupName, Cost, BID, Description FROM Soups ORDER BY SID", "Data Source=soups.mdb")
            adapter.Fill(table)
        End Using
        Return table
    End Function

    ' Runs act on the dialog of type T that click opens; the dialog must be closed by act.
    Private Sub OnDialog(Of T As Form)(click As Action, act As Action(Of T))
        Dim failure As Exception = Nothing
        ' click shows the dialog modally and returns only once it closes, so act runs from a
        ' WinForms Timer, whose Tick the dialog's message loop still delivers.
        Dim tick As New Timer With {.Interval = 50}
        AddHandler tick.Tick,
            Sub()
                Dim dialog = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible)
                ' No visible T yet, so polling goes on every 50 ms.
                If dialog Is Nothing Then Return
                ' Stopped first so no later tick runs act again while it is busy.
                tick.Stop()
                Try
                    act(dialog)
                    ' A dialog left open would keep click from returning.
                    If dialog.Visible Then Throw New InvalidOperationException(GetType(T).Name & " stayed open")
                Catch ex As Exception
                    failure = ex
                    ' Closing lets click return, so the failure is rethrown on the test's path
                    ' instead of being lost inside the Tick handler.
                    dialog.Close()
                End Try
            End Sub
        tick.Start()
        ' If click opens no dialog, it returns at once and act never runs.
        click()
        tick.Dispose()
        If failure IsNot Nothing Then Throw failure
    End Sub

    <Fact>
    Public Sub StartShowsTheFirstSoupWithItsBrand()
        Start()
        ' The three brands and the first soup's values come from soups.sql.
        Assert.Equal(3, main.cboDropDownBrand.Items.Count)
        Assert.Equal("Tomato", main.txtSoupName.Text)
        Assert.Equal("1.29", main.txtSoupCost.Text)
        Assert.Equal("Smooth tomato soup", main.txtSoupDesc.Text)
        Assert.Equal("Valley Farm", main.cboDropDownBrand.Text)
    End Sub

    <Fact>
    Public Sub NextAndPrevMoveWithinTheSoups()
        Start()
        Assert.False(main.btnPrev.Enabled)
        ' Two clicks from Tomato pass Chicken Noodle to the third soup; one more reaches the
        ' fourth and last, which disables Next.
        main.btnNext.PerformClick()
        main.btnNext.PerformClick()
        Assert.Equal("Minestrone", main.txtSoupName.Text)
        Assert.Equal("Harbor Kitchen", main.cboDropDownBrand.Text)
        main.btnNext.PerformClick()
        Assert.Equal("Cream of Mushroom", main.txtSoupName.Text)
        Assert.False(main.btnNext.Enabled)
        main.btnPrev.PerformClick()
        Assert.Equal("Minestrone", main.txtSoupName.Text)
        Assert.True(main.btnNext.Enabled)
        Assert.True(main.btnPrev.Enabled)
    End Sub

    <Fact>
    Public Sub WithNoSoupsNothingIsShownAndBothMovesAreDisabled()
        ' Emptied before Start, so Form1 loads no rows.
        Execute("DELETE FROM Soups")
        Start()
        Assert.False(main.btnPrev.Enabled)
        Assert.False(main.btnNext.Enabled)
        Assert.Equal("", main.txtSoupName.Text)
    End Sub

    <Fact>
    Public Sub UpdateSavesTheCurrentSoup()
        Start()
        main.btnNext.PerformClick()
        OnDialog(Of updateForm)(AddressOf main.btnUpdate.PerformClick,
            Sub(dialog)
                Assert.Equal("Chicken Noodle", dialog.txtSoupName.Text)
                Assert.Equal("Valley Farm", dialog.cboDropDownBrand.Text)
                dialog.txtSoupName.Text = "Chicken and Rice"
                dialog.txtSoupCost.Text = "1.59"
                ' Index 2 is the third brand, saved as BID 3.
                dialog.cboDropDownBrand.SelectedIndex = 2
                dialog.btnUpdate.PerformClick()
            End Sub)
        Dim saved = Soups().Rows(1)
        Assert.Equal("Chicken and Rice", saved("SoupName"))
        Assert.Equal(1.59D, saved("Cost"))
        Assert.Equal(3L, saved("BID"))
        Assert.Equal("Chicken broth with egg noodles", saved("Description"))
        ' After the save, Form1 is back on the first soup.
        Assert.Equal("Tomato", main.txtSoupName.Text)
    End Sub

    <Fact>
    Public Sub InsertAddsTheSoupWithTheChosenBrand()
        Start()
        OnDialog(Of insertForm)(AddressOf main.btnInsert.PerformClick,
            Sub(dialog)
                Assert.Equal("", dialog.txtSoupName.Text)
                dialog.txtSoupName.Text = "Split Pea"
                dialog.txtSoupDescription.Text = "Green peas and ham"
                dialog.txtSoupCost.Text = "1.79"
                ' Index 1 is the second brand, saved as BID 2.
                dialog.cboDropDownBrand.SelectedIndex = 1
                dialog.btnInsert.PerformClick()
            End Sub)
        Dim saved = Soups()
        ' Four soups from the script plus the inserted one.
        Assert.Equal(5, saved.Rows.Count)
        ' ItemArray follows the column order of the SELECT in Soups.
        Assert.Equal(New Object() {"Split Pea", 1.79D, 2L, "Green peas and ham"}, saved.Rows(4).ItemArray)
        Assert.Equal(5, main.DT.Rows.Count)
        Assert.Equal("Split Pea", main.DT.Rows(4)("SoupName"))
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheCurrentSoup()
        Start()
        main.btnNext.PerformClick()
        main.btnDelete.PerformClick()
        Assert.Equal({"Tomato", "Minestrone", "Cream of Mushroom"}, Soups().AsEnumerable().Select(Function(r) r("SoupName")))
        Assert.Equal("Tomato", main.txtSoupName.Text)
        ' Each click removes whichever soup is shown, emptying the three left.
        For i = 1 To 3
            main.btnDelete.PerformClick()
        Next
        Assert.Empty(Soups().Rows)
        ' With every soup gone, Delete and Update have nothing to act on and leave the form as it is.
        main.btnDelete.PerformClick()
        main.btnUpdate.PerformClick()
        main.UpdateRecordToolStripMenuItem.PerformClick()
        Assert.Empty(Application.OpenForms.OfType(Of updateForm)())
        Assert.True(main.Visible)
    End Sub

    <Fact>
    Public Sub DeleteRecordInTheEditMenuRemovesTheCurrentSoup()
        Start()
        main.btnNext.PerformClick()
        main.btnNext.PerformClick()
        ' Two Next clicks land on Minestrone, which the menu item removes.
        main.DeleteRecordToolStripMenuItem.PerformClick()
        Assert.Equal({"Tomato", "Chicken Noodle", "Cream of Mushroom"}, Soups().AsEnumerable().Select(Function(r) r("SoupName")))
    End Sub

    <Fact>
    Public Sub HelpShowsTheAboutBoxUntilItsButtonClosesIt()
        Start()
        OnDialog(Of about)(AddressOf main.HelpToolStripMenuItem.PerformClick,
            Sub(dialog)
                Assert.NotNull(dialog.PictureBox1.Image)
                ' Its own button closes the about box, as OnDialog requires.
                dialog.btnCloseAbout.PerformClick()
            End Sub)
    End Sub

    <Fact>
    Public Sub ABrandsSoupsComeThroughTheBrandsSoupsRelation()
        ' A typed dataset in memory, no database; valley's soups come back through the relation,
        ' expected in the order they were added.
        Dim data As New soupsDataSet1
        Dim valley = data.Brands.AddBrandsRow("Valley Farm")
        Dim harbor = data.Brands.AddBrandsRow("Harbor Kitchen")
        data.Soups.AddSoupsRow("Tomato", 1.29D, valley, "Smooth tomato soup")
        data.Soups.AddSoupsRow("Minestrone", 2.19D, harbor, "Vegetables, beans and pasta")
        data.Soups.AddSoupsRow("Chicken Noodle", 1.49D, valley, "Chicken broth with egg noodles")
        Assert.Equal({"Tomato", "Chicken Noodle"}, valley.GetSoupsRows().Select(Function(s) s.SoupName))
    End Sub
End Class
