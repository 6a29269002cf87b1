''' <summary>
''' Module routines that no screen calls yet: the lot set list (Lot_Set_Access) and RightC.
''' </summary>
Public Class RoutineTests

    ' The head lot has accepted units, so a second lot pushes it down and starts with zeroed counts.
    <Fact>
    Public Sub AddedLotsKeepTheirOwnCountsApartFromTheCallers()
        clear_all_lot_set()
        Dim lot As Lot_Set_Access.LOT_SET_TYPE
        clear_1_lot_set(lot)
        lot.exist = True
        lot.test_lot = 1
        lot.accepted_count = 1
        lot.Sum_count.normal.cnt(0) = 5
        add_lot_set(lot)
        lot.test_lot = 2
        add_lot_set(lot)
        lot.Sum_count.normal.cnt(1) = 9
        Assert.Equal(5, lot.Sum_count.normal.cnt(0))
        Assert.Equal({2, 1}, {Lot_sets(0).test_lot, Lot_sets(1).test_lot})
        Assert.Equal({0, 0, 5, 0}, Lot_sets(0).Sum_count.normal.cnt.Take(2).Concat(Lot_sets(1).Sum_count.normal.cnt.Take(2)))
    End Sub

    <Fact>
    Public Sub ALotListThatCannotBeWrittenSaysSo()
        Dim seen As List(Of String) = Nothing
        RunUI(Sub()
                  seen = Answer(Click("OK"))
                  save_all_lot_set("/proc/lots.txt")
              End Sub)
        Assert.Equal({"ファイル書込 /proc/lots.txt でエラーが発生しました"}, seen)
    End Sub

    ' Width counts from the right: "ABあ" to width 3 is "Bあ". A double-byte character is told by
    ' its Asc code, so under a Japanese code page, as on the users' machines.
    <Fact>
    Public Sub RightCTakesTheWidthFromTheRight()
        Dim culture = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("ja-JP")
        Try
            Assert.Equal("Bあ", RightC("ABあ", 3))
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
    End Sub
End Class
