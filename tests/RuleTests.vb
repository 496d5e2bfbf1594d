''' <summary>
''' Checks the rules the typed data sets enforce: unique primary keys, foreign keys that must be
''' non-null and must exist, and cascades from sets to test cases to parameter values. It also
''' covers typed null handling and how Clone, Copy and schema export behave. Several tests use
''' SaveLoadTests.FilledSets, which holds one set with Login and Search and three parameter values.
''' The counts asserted here follow from that fixture.
''' </summary>
Public Class RuleTests

    <Fact>
    Public Sub KeysAreEnforced()
        Dim ds As New Lists()
        Dim list = ds._Lists.AddListsRow(Guid.NewGuid(), "Smoke", "", "", False)

        ' Reusing the first list's GID breaks the primary key on Lists.
        Assert.Throws(Of ConstraintException)(Sub() ds._Lists.AddListsRow(list.GID, "Again", "", "", False))
        ' A Nothing parent leaves fListGID null, which the column rejects.
        Assert.Throws(Of NoNullAllowedException)(Sub() ds.ListItems.AddListItemsRow(Guid.NewGuid(), Nothing, 1, Guid.NewGuid(), "Orphan", "", False))
        Dim stray = ds.ListItems.NewListItemsRow()
        stray.GID = Guid.NewGuid()
        stray.fListGID = Guid.NewGuid()
        ' The stray row points at a list GID that no Lists row has, so the foreign key refuses it.
        ' None of the three failed adds leaves a row behind, hence the count of 0.
        Assert.Throws(Of InvalidConstraintException)(Sub() ds.ListItems.AddListItemsRow(stray))
        Assert.Equal(0, ds.ListItems.Count)
    End Sub

    <Fact>
    Public Sub ParentChangesCascadeToChildren()
        Dim ds = SaveLoadTests.FilledSets()
        Dim regression = ds._Sets(0)
        Dim newGid = Guid.NewGuid()

        ' Changing the parent key cascades into fSetGID on both test cases.
        regression.GID = newGid
        Assert.All(ds.TestCases, Sub(t) Assert.Equal(newGid, t.fSetGID))

        ' Deleting Login cascades to its two parameter values, which leaves only Search's query
        ' among the rows not deleted.
        ds.TestCases.Single(Function(t) t.Name = "Login").Delete()
        Assert.Equal({"query"}, ds.ParamValues.Where(Function(p) p.RowState <> DataRowState.Deleted).Select(Function(p) p.ParamName))
        ' The set's own delete cascades to Search and query, so every row in both child tables
        ' ends up Deleted.
        regression.Delete()
        Assert.All(ds.TestCases, Sub(t) Assert.Equal(DataRowState.Deleted, t.RowState))
        Assert.All(ds.ParamValues, Sub(p) Assert.Equal(DataRowState.Deleted, p.RowState))
    End Sub

    <Fact>
    Public Sub NullFieldsThrowUntilSet()
        Dim ds As New TestCases()
        Dim tc = ds._TestCases.NewTestCasesRow()
        tc.GID = Guid.NewGuid()
        ds._TestCases.AddTestCasesRow(tc)

        Assert.True(tc.IsResultNull())
        ' Reading a null typed column throws StrongTypingException instead of returning Nothing,
        ' so IsResultNull has to be checked first.
        Assert.Throws(Of StrongTypingException)(Function() tc.Result)
        tc.Result = "Failed"
        Assert.False(tc.IsResultNull())
        tc.SetResultNull()
        Assert.True(tc.IsResultNull())
        ' FindByGID returns Nothing for a key that is not present, rather than throwing.
        Assert.Null(ds._TestCases.FindByGID(Guid.NewGuid()))
    End Sub

    <Fact>
    Public Sub CloneIsEmptyAndBoundCopyKeepsRows()
        Dim ds = SaveLoadTests.FilledSets()

        ' Clone brings the schema and relations but no rows, and its tables belong to the new data
        ' set. Rows added to the clone leave the original's two test cases untouched.
        Dim clone = CType(ds.Clone(), Sets)
        Assert.Equal(0, clone._Sets.Count)
        Assert.Same(clone, clone.TestCases.DataSet)
        Assert.Same(clone.TestCases, clone.TestCases.fSetGIDColumn.Table)
        Dim copied = clone._Sets.AddSetsRow(Guid.NewGuid(), "Copy", "", "", False)
        clone.TestCases.AddTestCasesRow(Guid.NewGuid(), copied, 1, Guid.NewGuid(), "Only", "", False)
        Assert.Single(copied.GetTestCasesRows())
        Assert.Equal(2, ds.TestCases.Count)

        ' Copy brings the rows as well, so the full fixture check passes on it.
        SaveLoadTests.AssertFilled(CType(ds.Copy(), Sets))
    End Sub

    <Fact>
    Public Sub TypedDataSetSchemaIsAddedOnce()
        Dim schemas As New XmlSchemaSet()

        Sets.GetTypedDataSetSchema(schemas)
        ' The second call finds the schema already in the set and does not add it again.
        Sets.GetTypedDataSetSchema(schemas)

        Assert.Equal(1, schemas.Schemas("http://tempuri.org/Sets.xsd").Count)
    End Sub
End Class
