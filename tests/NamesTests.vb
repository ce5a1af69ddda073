Imports System.Reflection

Public Class NamesTests

    <Fact>
    Public Sub RegionNamesIndexTheirOwnMoveTables()
        ' A land region's one- and two-move lists hold its own name, so its index in pnames is its
        ' tables' index.
        For i As Integer = 0 To Common.Names.pnames.GetUpperBound(0)
            Assert.Contains(Common.Names.pnames(i), CType(Moves.moveRefs.oneReference(i), String()))
            Assert.Contains(Common.Names.pnames(i), CType(Moves.moveRefs.twoReference(i), String()))
        Next
        ' A sea's index in snames picks its own table.
        Dim threemoves As Type = GetType(Moves.moveRefs).Assembly.GetType("Moves.threemoves")
        Dim flags As BindingFlags = BindingFlags.Static Or BindingFlags.NonPublic Or BindingFlags.IgnoreCase
        Assert.Equal(Moves.moveRefs.threeReference.Length, Common.Names.snames.Length)
        For j As Integer = 0 To Common.Names.snames.GetUpperBound(0)
            Assert.Same(threemoves.GetField(Common.Names.snames(j) & "Three", flags).GetValue(Nothing), Moves.moveRefs.threeReference(j))
        Next
    End Sub
End Class
