Imports System.Reflection

Public Class NamesTests

    <Fact>
    Public Sub RegionNamesIndexTheirOwnMoveTables()
        ' A land region's one- and two-move lists hold its own name, so its index in pnames is its
        ' tables' index.
        For i As Integer = 0 To Common.Names.pnames.GetUpperBound(0)
            ' Entry i of oneReference is cast to String(), so each land region's table must be a
            ' string array and not merely some other collection.
            Assert.Contains(Common.Names.pnames(i), CType(Moves.moveRefs.oneReference(i), String()))
            Assert.Contains(Common.Names.pnames(i), CType(Moves.moveRefs.twoReference(i), String()))
        Next
        ' A sea's index in snames picks its own table.
        Dim threemoves As Type = GetType(Moves.moveRefs).Assembly.GetType("Moves.threemoves")
        ' The field is shared and non-public, and IgnoreCase lets the name built from snames(j)
        ' match it whatever the casing of the sea name.
        Dim flags As BindingFlags = BindingFlags.Static Or BindingFlags.NonPublic Or BindingFlags.IgnoreCase
        ' Equal lengths mean the loop below checks every threeReference entry, with none left
        ' over.
        Assert.Equal(Moves.moveRefs.threeReference.Length, Common.Names.snames.Length)
        For j As Integer = 0 To Common.Names.snames.GetUpperBound(0)
            ' Assert.Same requires the very same array object, not an equal copy; an unmatched
            ' field name makes GetField return Nothing and the test throws instead.
            Assert.Same(threemoves.GetField(Common.Names.snames(j) & "Three", flags).GetValue(Nothing), Moves.moveRefs.threeReference(j))
        Next
    End Sub

    <Fact>
    Public Sub MoveTablesNameOnlyRegionsAndOneStepBordersGoBothWays()
        Dim regionNames As String() = Common.Names.pnames.Concat(Common.Names.snames).Concat({""}).ToArray()
        For Each table As Object() In {Moves.moveRefs.oneReference, Moves.moveRefs.twoReference, Moves.moveRefs.threeReference, Moves.moveRefs.fourReference}
            For Each reach As Object In table
                Assert.All(CType(reach, IEnumerable).Cast(Of String)(), Sub(name) Assert.Contains(name, regionNames))
            Next
        Next
        For i As Integer = 0 To Common.Names.pnames.GetUpperBound(0)
            For Each neighbour As String In CType(Moves.moveRefs.oneReference(i), String())
                ' If region A lists B, B's list must contain A; a neighbour missing from pnames
                ' gives IndexOf -1 and an out-of-range error.
                Assert.Contains(Common.Names.pnames(i), CType(Moves.moveRefs.oneReference(Array.IndexOf(Common.Names.pnames, neighbour)), String()))
            Next
        Next
    End Sub
End Class
