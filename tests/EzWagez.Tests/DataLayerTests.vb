Imports EzWagez.EzWagezDataSetTableAdapters

Public Class DataLayerTests

    <Fact>
    Public Sub WagesSavedByOneAdapterAreReadBackByAnother()
        ' Start from a fresh database so that the Wages table holds only the row added below.
        FreshStart()
        Dim Data As New EzWagezDataSet
        Dim Check As EzWagezDataSet.WagesRow = Data.Wages.NewWagesRow()
        Check.EmployeeID = "123-45-6789"
        Check.CheckNo = 1001
        Check.CurYear = 2008
        Check.CheckDate = #3/14/2008#
        Check.Gross = 512.34D
        Check.Net = 400.5D
        Data.Wages.AddWagesRow(Check)
        Using Adapter As New WagesTableAdapter
            ' Update returns how many rows it wrote, so 1 means the single new row was inserted.
            Assert.Equal(1, Adapter.Update(Data.Wages))
        End Using

        Dim Again As New EzWagezDataSet
        Using Adapter As New WagesTableAdapter
            Adapter.Fill(Again.Wages)
            ' The second Fill into the same table must still leave one row, so a repeated Fill
            ' must not add duplicates.
            Adapter.Fill(Again.Wages)
        End Using
        Assert.Equal(1, Again.Wages.Count)
        Dim Read As EzWagezDataSet.WagesRow = Again.Wages(0)
        Assert.Equal("123-45-6789", Read.EmployeeID)
        Assert.Equal(#3/14/2008#, Read.CheckDate)
        Assert.Equal(512.34D, Read.Gross)
        ' The new row's RecID equals the stored one only if Update copied the key the database
        ' assigned back into Check.
        Assert.Equal(Check.RecID, Read.RecID)

        ' The row keeps the key the database gave it, so a change to it is saved in place.
        Check.Net = 390D
        Using Adapter As New WagesTableAdapter
            Adapter.Update(Data.Wages)
        End Using
        ' Single throws unless exactly one row exists, so the change must update the stored row
        ' instead of inserting a second one.
        Assert.Equal(390D, CDec(Query("SELECT Net FROM Wages").Rows.Cast(Of DataRow).Single()(0)))
    End Sub

    <Fact>
    Public Sub UpdateOfTheDataSetSavesOnlyTheAdaptersOwnTable()
        FreshStart()
        Dim Data As New EzWagezDataSet
        Using Allowance As New AllowanceTableAdapter, Wages As New WagesTableAdapter
            ' Allowance(0) needs the fresh database to hold at least one Allowance row.
            Allowance.Fill(Data.Allowance)
            Data.Allowance(0).SSCap = 97500
            Data.Wages.AddWagesRow(Data.Wages.NewWagesRow())
            ' The whole data set is passed, yet only the Allowance change may reach the database;
            ' the blank Wages row must stay unsaved.
            Allowance.Update(Data)
        End Using
        Assert.Equal(97500D, CDec(Query("SELECT SSCap FROM Allowance").Rows(0)(0)))
        Assert.Equal(0, Query("SELECT * FROM Wages").Rows.Count)
    End Sub
End Class
