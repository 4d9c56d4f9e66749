Imports System.Reflection
Imports App = StockMarket.My.MyProject
Imports StockMarket.StockMarketDataSetTableAdapters

''' <summary>
''' Notes are the sub-recommendations of one main recommendation; the setup gives First two notes,
''' Second one and Without notes none, all by the admin, who is then logged in.
''' </summary>
Public Class NotesTests
    ''' <summary>
    ''' ID of the admin user, expected as the UserID of notes added through the form.
    ''' </summary>
    Private ReadOnly admin As Long
    ''' <summary>
    ''' ID of the recommendation First, expected as the MainID of its notes.
    ''' </summary>
    Private ReadOnly first As Long

    Public Sub New()
        Db.Empty()
        admin = NewUser("admin", "Secret#2026a", True, True)
        first = NewMain("First", True)
        Dim other As Long = NewMain("Second", True)
        NewMain("Without notes", True)
        Dim notes As New StockMarket.StockMarketDataSet.SubRecommendationsDataTable()
        Dim adapter As New SubRecommendationsTableAdapter()
        ' Argument order is table, MainID, Nothing for the third column, description, date and
        ' time, UserID.
        adapter.InsertSubrecommendations(notes, first, Nothing, "Buy more below 9", #3/2/2026 9:15:00 AM#, admin)
        adapter.InsertSubrecommendations(notes, first, Nothing, "Target raised", #3/9/2026 4:00:00 PM#, admin)
        ' Second's note is there to show that only the chosen recommendation's notes are listed.
        adapter.InsertSubrecommendations(notes, other, Nothing, "Second's note", #3/3/2026 10:00:00 AM#, admin)
        LogInTests.LogInAs("admin", "Secret#2026a")
    End Sub

    ''' <summary>Double-clicks the main list's row of that recommendation, as the user opens its notes.</summary>
    Public Shared Function OpenNotes(name As String) As StockMarket.SubRecommendationsForm
        Dim grid As DataGridView = App.Forms.MainForm.MainRecommendationsDataGridView
        RecommendationsTests.SelectRow(grid, App.Forms.MainForm.MainRecommendationsName.Name, name)
        ' Left button, two clicks, at 5,5 inside the current cell.
        Dim click As New DataGridViewCellMouseEventArgs(grid.CurrentCell.ColumnIndex, grid.CurrentCell.RowIndex, 5, 5, New MouseEventArgs(MouseButtons.Left, 2, 5, 5, 0))
        ' OnCellMouseDoubleClick is protected, so reflection is used to raise the same
        ' CellMouseDoubleClick event a real double-click raises.
        GetType(DataGridView).GetMethod("OnCellMouseDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {click})
        Pump()
        Return App.Forms.SubRecommendationsForm
    End Function

    ''' <summary>
    ''' Joins the notes grid's description column with commas.
    ''' </summary>
    Private Shared Function Listed() As String
        Dim form As StockMarket.SubRecommendationsForm = App.Forms.SubRecommendationsForm
        Return String.Join(",", MainListTests.Names(form.SubRecommendationsDataGridView, form.SubDescription.Name))
    End Function

    Public Sub DoubleClickListsThatRecommendationsNotes()
        OpenNotes("First")
        ' Only First's two notes are listed; Second's note is left out.
        Same("Buy more below 9,Target raised", Listed(), "notes of First")
        Check(App.Forms.SubRecommendationsForm.SubAddButton.Enabled, "admin may add")
    End Sub

    Public Sub AddStoresTheNoteWithDateTimeAndUser()
        OpenNotes("First").SubAddButton.PerformClick()
        Dim add As StockMarket.AddSubRecommendations = App.Forms.AddSubRecommendations
        add.AddButton.PerformClick()
        Pump()
        ' Nothing has been typed yet, so the empty description is refused and the form stays open.
        Same("Error: Please Fill All The Information", LastMessage(), "empty description")
        add.DescriptionTextBox.Text = "وقف الخسارة عند ٩"
        add.DateTextBox.Value = #3/12/2026#
        ' The stored Date joins the day from the date picker with the time of day from the time
        ' picker: 3/12/2026 and 11:45:30 AM give 3/12/2026 11:45:30 AM.
        add.TimeTextBox.Value = #3/12/2026 11:45:30 AM#
        add.AddButton.PerformClick()
        Pump()
        Check(add.IsDisposed, "add form closed")
        Same("Buy more below 9,Target raised,وقف الخسارة عند ٩", Listed(), "list")
        Dim row As DataRow = App.Forms.SubRecommendationsForm.StockMarketDataSet.SubRecommendations.Select("Description = 'وقف الخسارة عند ٩'")(0)
        Same(#3/12/2026 11:45:30 AM#, row("Date"), "date and time")
        ' The note is tied to the logged-in user and to the recommendation that was
        ' double-clicked.
        Same(admin, row("UserID"), "user")
        Same(first, row("MainID"), "recommendation")
    End Sub

    Public Sub EditOpensFilledAndStoresTheChange()
        Dim notes As StockMarket.SubRecommendationsForm = OpenNotes("First")
        RecommendationsTests.SelectRow(notes.SubRecommendationsDataGridView, notes.SubDescription.Name, "Target raised")
        notes.SubEditButton.PerformClick()
        Pump()
        Same(0, Messages.Count, "no error")
        Dim edit As StockMarket.EditSubRecommendationForm = App.Forms.EditSubRecommendationForm
        Same("Target raised", edit.DescriptionTextBox.Text, "description filled in")
        ' The edit form splits the stored date into its pickers; only the time is changed below,
        ' so the day 3/9 must be kept.
        Same(#3/9/2026 4:00:00 PM#, edit.DateTextBox.Value, "date filled in")
        edit.DescriptionTextBox.Text = "Target raised to 14"
        edit.TimeTextBox.Value = #3/9/2026 5:30:00 PM#
        edit.EditButton.PerformClick()
        Pump()
        Check(edit.IsDisposed, "edit form closed")
        Same("Buy more below 9,Target raised to 14", Listed(), "list")
        ' Same day, new time: 3/9/2026 5:30 PM.
        Same(#3/9/2026 5:30:00 PM#, notes.StockMarketDataSet.SubRecommendations.Select("Description = 'Target raised to 14'")(0)("Date"), "time stored")
    End Sub

    Public Sub DeleteKeepsTheOtherNotesOfTheRecommendation()
        Dim notes As StockMarket.SubRecommendationsForm = OpenNotes("First")
        RecommendationsTests.SelectRow(notes.SubRecommendationsDataGridView, notes.SubDescription.Name, "Buy more below 9")
        UI.Answer = DialogResult.Yes
        notes.SubDeleteButton.PerformClick()
        Pump()
        Same("Target raised", Listed(), "list")
    End Sub

    Public Sub EditOrDeleteWithNoNoteAsksForOne()
        ' Without notes has an empty grid, so there is no current row to edit or delete.
        Dim form As StockMarket.SubRecommendationsForm = OpenNotes("Without notes")
        form.SubEditButton.PerformClick()
        Same("Missing input: Please Select at least one cell or one row!", LastMessage(), "edit")
        Messages.Clear()
        form.SubDeleteButton.PerformClick()
        Same("Missing input: Please Select at least one cell or one row!", LastMessage(), "delete")
    End Sub

    Public Sub SearchByDateRangeAndDescriptionThenClear()
        OpenNotes("First").SubSearchButton.PerformClick()
        Dim search As StockMarket.SubSearchForm = App.Forms.SubSearchForm
        Same("Description:", search.DescriptionLabel.Text, "caption")
        search.DateCheckBox.Checked = True
        ' 3/9 through 3/31 keeps Target raised (3/9 4:00 PM) and drops Buy more below 9 (3/2).
        search.DateFromTextBox.Value = #3/9/2026#
        search.DateToTextBox.Value = #3/31/2026#
        search.SubSearchButton.PerformClick()
        Same("Target raised", Listed(), "date range")
        ' The same search under ar-SA, whose default calendar is not Gregorian, must give the same
        ' rows.
        InCulture("ar-SA", Sub() search.SubSearchButton.PerformClick())
        Same("Target raised", Listed(), "date range on a machine set to Arabic (Saudi Arabia)")
        search.DateFromTextBox.Value = #3/1/2026#
        ' From 3/1 now takes in 3/2 as well, so the description decides: only one note contains
        ' "below".
        search.DescriptionTextBox.Text = "below"
        search.SubSearchButton.PerformClick()
        Same("Buy more below 9", Listed(), "date range and description")
        ' Unchecking the box drops the date clause entirely.
        search.DateCheckBox.Checked = False
        search.DescriptionTextBox.Text = "raised"
        search.SubSearchButton.PerformClick()
        Same("Target raised", Listed(), "description only")
        search.ClearButton.PerformClick()
        Same("Buy more below 9,Target raised", Listed(), "after Clear")
    End Sub

    ''' <summary>
    ''' Deleting the main recommendation must also delete its notes from the store, not just from
    ''' the grid.
    ''' </summary>
    Public Sub DeletingTheRecommendationDeletesItsNotes()
        Dim main As StockMarket.MainForm = App.Forms.MainForm
        RecommendationsTests.SelectRow(main.MainRecommendationsDataGridView, main.MainRecommendationsName.Name, "First")
        UI.Answer = DialogResult.Yes
        main.MainFormDeleteButton.PerformClick()
        Pump()
        Dim notes As New StockMarket.StockMarketDataSet.SubRecommendationsDataTable()
        ' Reads straight from the store by First's ID, without the notes window.
        Call New SubRecommendationsTableAdapter().RetreiveDataSubRecommendations(notes, first)
        Same(0, notes.Rows.Count, "notes of the deleted recommendation")
    End Sub
End Class
