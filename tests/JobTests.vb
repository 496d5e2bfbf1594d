''' <summary>
''' Exercises the typed data sets for lists, sets and test cases by building rows in memory. Each
''' test then checks that the parent and child accessors, key lookups, nullable foreign keys and
''' typed row events match what was added. Every test builds its own data set. The one exception is
''' the filled fixture borrowed from SaveLoadTests, so nothing else is shared between tests.
''' </summary>
Public Class JobTests

    <Fact>
    Public Sub ListsHoldTheirOrderedItems()
        Dim ds As New Lists()
        Dim smoke = ds._Lists.AddListsRow(Guid.NewGuid(), "Smoke", "quick", "", False)
        Dim nightly = ds._Lists.AddListsRow(Guid.NewGuid(), "Nightly", "long", "", True)
        ds.ListItems.AddListItemsRow(Guid.NewGuid(), smoke, 1, Guid.NewGuid(), "Login", "", False)
        ds.ListItems.AddListItemsRow(Guid.NewGuid(), smoke, 2, Guid.NewGuid(), "Logout", "", False)
        Dim report = ds.ListItems.AddListItemsRow(Guid.NewGuid(), nightly, 1, Guid.NewGuid(), "Report", "", True)

        ' The test does not rely on child row order, so it sorts by SeqNum before comparing names:
        ' Login with 1 comes before Logout with 2.
        Assert.Equal({"Login", "Logout"}, smoke.GetListItemsRows().OrderBy(Function(i) i.SeqNum).Select(Function(i) i.Name))
        ' Only the one nightly item is compared unsorted, since a single row cannot be out of
        ' order.
        Assert.Equal({report}, nightly.GetListItemsRows())
        Assert.Same(nightly, report.ListsRow)
        Assert.Same(smoke, ds._Lists.FindByGID(smoke.GID))
    End Sub

    <Fact>
    Public Sub SetsHoldTestCasesAndTheirParamValues()
        Dim ds = SaveLoadTests.FilledSets()

        SaveLoadTests.AssertFilled(ds)
        Dim login = ds.TestCases.Single(Function(t) t.Name = "Login")
        Assert.Same(ds._Sets.Single(), login.SetsRow)
        Assert.Same(login, login.GetParamValuesRows()(0).TestCasesRow)
    End Sub

    <Fact>
    Public Sub TestCaseActionsNestUnderParentActions()
        Dim ds As New TestCases()
        Dim tc = ds._TestCases.AddTestCasesRow(Guid.NewGuid(), "Login", "", "", "Passed", "Telroro.Web")
        ' Passing Nothing as the parent action leaves fParentActionGID null, which makes Open a
        ' top-level action.
        Dim open = ds.Actions.AddActionsRow(Guid.NewGuid(), tc, 1, "Open", "", Guid.NewGuid(), Nothing, "", False, False)
        ' Type is placed under Open, so its fParentActionGID should take Open's GID through the
        ' Actions table's relation to itself.
        Dim type = ds.Actions.AddActionsRow(Guid.NewGuid(), tc, 2, "Type", "", Guid.NewGuid(), open, "user=a", False, True)

        Assert.Equal(2, tc.GetActionsRows().Length)
        Assert.Same(tc, type.TestCasesRow)
        Assert.Same(open, type.ActionsRowParent)
        Assert.Equal(open.GID, type.fParentActionGID)
        Assert.Equal({type}, open.GetActionsRows())
        Assert.True(open.IsfParentActionGIDNull())
        Assert.Null(open.ActionsRowParent)
        ' The typed property for the Namespace column has a leading underscore, and it reads the
        ' same cell as the string indexer.
        Assert.Equal("Telroro.Web", tc._Namespace)
        Assert.Equal("Telroro.Web", tc("Namespace"))
    End Sub

    <Fact>
    Public Sub RowChangeEventsHandOverTheTypedRowAndAction()
        Dim ds As New Sets()
        Dim seen As New List(Of String)
        ' The handlers record events in the order they fire: add, then change after the Name
        ' setter, then deleting before Delete finishes. e.Row is already typed, so Name needs no
        ' cast.
        AddHandler ds._Sets.SetsRowChanged, Sub(sender, e) seen.Add("changed " & e.Action.ToString() & " " & e.Row.Name)
        AddHandler ds._Sets.SetsRowDeleting, Sub(sender, e) seen.Add("deleting " & e.Action.ToString() & " " & e.Row.Name)

        Dim row = ds._Sets.AddSetsRow(Guid.NewGuid(), "Regression", "", "", False)
        row.Name = "Renamed"
        ' The deleting event carries the action Delete while the row's Name can still be read.
        row.Delete()

        Assert.Equal({"changed Add Regression", "changed Change Renamed", "deleting Delete Renamed"}, seen)
    End Sub

    <Fact>
    Public Sub ParamKeepsItsNameAndTakesANewValue()
        Dim p As New Param("timeout", 30)
        ' Only the value is replaced, and the name given at construction must stay unchanged.
        p.ParamValue = "60"

        Assert.Equal("timeout", p.ParamName)
        Assert.Equal("60", p.ParamValue)
    End Sub
End Class
