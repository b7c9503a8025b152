Imports RalvaNia

Public Class DataSetTests

    ' The program finds its rows with Rows.Find(ID) on every table of dsRalvaNia.
    <Fact>
    Public Sub EveryTableFindsARowByItsID()
        Dim ds As New dsRalvaNia
        ' Twenty tables are expected, so adding or removing a table in dsRalvaNia fails here
        ' before the loop below quietly checks a different set.
        Assert.Equal(20, ds.Tables.Count)
        For Each table As DataTable In ds.Tables
            For Each id As Integer In New Integer() {3, 7}
                Dim row As DataRow = table.NewRow()
                row("ID") = id
                table.Rows.Add(row)
            Next
            ' Rows with IDs 3 and 7 are added first. Find(7) must return that row and Find(5) must
            ' return Nothing, which holds only if ID is the primary key of every table.
            Dim found As DataRow = table.Rows.Find(7)
            Assert.NotNull(found)
            Assert.Equal(7, CInt(found("ID")))
            Assert.Null(table.Rows.Find(5))
            Dim twin As DataRow = table.NewRow()
            twin("ID") = 3
            ' A second row with ID 3 must throw ConstraintException, so each key is unique as
            ' well.
            Assert.Throws(Of ConstraintException)(Sub() table.Rows.Add(twin))
        Next
    End Sub

End Class
