''' <summary>
''' Exercises the RT tab of Form1 (tab index 1) through its buttons, menu items and file dialogs,
''' using the FormDriver helpers. ListView2 holds measurement rows: the first seven cells are
''' inputs, and Button2 fills cells 7 to 13. ListView3 holds named coordinate rows. The station
''' boxes and the modul (TextBox46) feed the calculation, so several tests fill them, or run
''' Button15, before clicking Button2. Expected angles are in grads, 400 to the circle.
''' </summary>
Public Class RtTests

    <Fact>
    Sub OpenMeasurementsAppendsTheCsvRows()
        Using f = OpenForm(1)
            ' The first line quotes the name. The expected cells show the quotes dropped and the
            ' rows appended in file order.
            Dim path = TempFile("1,""T1"",1,120,100,50,1.5", "2,T2,1,170,99,40,1.6")
            AnswerDialog(f.OpenFileDialog1, path, AddressOf f.DeschideFisierToolStripMenuItem.PerformClick)
            Assert.Equal({"1", "T1", "1", "120", "100", "50", "1.5"}, Cells(f.ListView2.Items(0)))
            Assert.Equal("T2", f.ListView2.Items(1).SubItems(1).Text)
        End Using
    End Sub

    <Fact>
    Sub MeasurementRowsAreAddedChangedAndDeletedByHand()
        Using f = OpenForm(1)
            Fill(f.TextBox36, "T1", f.TextBox37, "120", f.TextBox38, "100", f.TextBox39, "50", f.TextBox40, "1.5")
            f.Button3.PerformClick()
            f.Button3.PerformClick()
            ' Button3 was clicked twice and added two identical rows. The first cell stays empty,
            ' and the third reads "1" although no box was filled for it.
            Assert.Equal({"", "T1", "1", "120", "100", "50", "1.5"}, Cells(f.ListView2.Items(0)))

            ' Only Hz is filled. After Button5 edits the selected row, the blank boxes leave that
            ' row's other cells unchanged.
            Fill(f.TextBox36, "", f.TextBox37, "130", f.TextBox38, "", f.TextBox39, "", f.TextBox40, "")
            f.ListView2.Items(1).Selected = True
            f.Button5.PerformClick()
            Assert.Equal({"", "T1", "1", "130", "100", "50", "1.5"}, Cells(f.ListView2.Items(1)))

            ' Button4 removes the selected second row and leaves the unedited one, which still has
            ' Hz 120.
            f.Button4.PerformClick()
            Assert.Equal("120", f.ListView2.Items.Cast(Of ListViewItem).Single().SubItems(3).Text)
            f.StergeListaToolStripMenuItem1.PerformClick()
            Assert.Empty(f.ListView2.Items)
        End Using
    End Sub

    <Fact>
    Sub CalculateGivesEachTargetsPoint()
        Using f = OpenForm(1)
            Fill(f.TextBox42, "1000", f.TextBox43, "2000", f.TextBox44, "100", f.TextBox46, "70", f.TextBox49, "1.5")
            f.ListView2.Items.Add(New ListViewItem({"1", "T1", "1", "170", "100", "50", "1.5"}))
            f.Button2.PerformClick()
            Dim row = Cells(f.ListView2.Items(0))
            ' Hz 170 minus modul 70 gives bearing 100 in cell 9. Zenith 100 makes the horizontal
            ' distance in cell 7 equal the measured 50 and the height difference in cell 8 zero.
            ' The point is therefore X 1000, Y 2000 + 50 = 2050 and Z 100.
            AssertNumber(50, row(7))
            AssertNumber(0, row(8))
            AssertNumber(100, row(9))
            Assert.Equal("T1", row(10))
            AssertNumber(1000, row(11))
            AssertNumber(2050, row(12))
            AssertNumber(100, row(13))
        End Using
    End Sub

    <Fact>
    Sub HzBelowTheModulWrapsPast400()
        Using f = OpenForm(1)
            ' Hz 50 minus modul 350 is -300, and adding 400 gives the expected bearing of 100.
            f.TextBox46.Text = "350"
            f.ListView2.Items.Add(New ListViewItem({"1", "T1", "1", "50", "100", "50", "1.5"}))
            f.Button2.PerformClick()
            AssertNumber(100, f.ListView2.Items(0).SubItems(9).Text)
        End Using
    End Sub

    <Fact>
    Sub CalculateSkipsARowWithABlankCellAndAddsNoCellsOnARerun()
        Using f = OpenForm(1)
            Fill(f.TextBox36, "T1", f.TextBox37, "", f.TextBox38, "100", f.TextBox39, "50", f.TextBox40, "1.5")
            f.Button3.PerformClick()
            ' The row added through Button3 has a blank Hz cell. Only this second row is expected
            ' to get results.
            f.ListView2.Items.Add(New ListViewItem({"2", "T2", "1", "170", "100", "50", "1.5"}))
            f.Button2.PerformClick()
            f.Button2.PerformClick()
            AssertNumber(50, f.ListView2.Items(1).SubItems(7).Text)
            ' Both rows end with 14 cells, seven inputs plus seven results. A second Button2 click
            ' therefore rewrites the results rather than appending another set.
            Assert.Equal({14, 14}, f.ListView2.Items.Cast(Of ListViewItem).Select(Function(row) row.SubItems.Count))
        End Using
    End Sub

    <Fact>
    Sub DecimalCommaCultureReadsTheMeasurementsAndWritesPointsWithDots()
        ' ro-RO uses a decimal comma, yet the inputs are typed with dots. The result cells are
        ' read back with Val, which accepts only a dot.
        InCulture("ro-RO", Sub()
                               Using f = OpenForm(1)
                                   ' The orientation point lies 100 along Y from the station, so
                                   ' its bearing is 100, and Hz 170.5 gives a modul of 70.5.
                                   Fill(f.TextBox42, "1000", f.TextBox43, "2000", f.TextBox44, "100", f.TextBox56, "1000", f.TextBox57, "2100", f.TextBox47, "170.5", f.TextBox49, "1.6")
                                   f.Button15.PerformClick()
                                   f.ListView2.Items.Add(New ListViewItem({"1", "T1", "1", "170.5", "100", "50.5", "1.5"}))
                                   f.Button2.PerformClick()
                                   f.Button16.PerformClick()
                                   Dim point = Cells(f.ListView3.Items(0)).Skip(1).Select(Function(cell) Math.Round(Val(cell), 3))
                                   ' The row's Hz 170.5 then gives bearing 100. The distance 50.5
                                   ' puts Y at 2050.5, and Z is 100 + 1.6 - 1.5 = 100.1.
                                   Assert.Equal({1000, 2050.5, 100.1}, point)
                               End Using
                           End Sub)
    End Sub

    <Fact>
    Sub CoordinatesAreSavedClearedAndReadBack()
        Using f = OpenForm(1)
            f.ListView3.Items.Add(New ListViewItem({"S", "1000", "2000", "100"}))
            f.ListView3.Items.Add(New ListViewItem({"O", "1100", "2100", "100"}))
            ' A fresh random name means the save dialog targets a file that does not exist yet.
            Dim path = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".txt")
            AnswerDialog(f.SaveFileDialog1, path, AddressOf f.SalveazaToolStripMenuItem.PerformClick)
            ' Fields are separated by spaces, lines by CRLF, and there is no trailing line break.
            Assert.Equal("S 1000 2000 100" & vbCrLf & "O 1100 2100 100", IO.File.ReadAllText(path))
            f.StergeCoordonateToolStripMenuItem.PerformClick()
            Assert.Empty(f.ListView3.Items)
            AnswerDialog(f.OpenFileDialog1, path, AddressOf f.DeschideFisierCoordonateToolStripMenuItem.PerformClick)
            Assert.Equal({"O", "1100", "2100", "100"}, Cells(f.ListView3.Items(1)))
            Assert.Equal(2, f.ListView3.Items.Count)
            ' Reading coordinates fills ListView3 only and leaves the Trasare list empty.
            Assert.Empty(f.ListView1.Items)
        End Using
    End Sub

    <Fact>
    Sub ArrowsCopyTheFocusedPointToStationAndOrientationPoint()
        Using f = OpenForm(1)
            f.ListView3.Items.Add(New ListViewItem({"S", "1000", "2000", "100"}))
            f.ListView3.Items.Add(New ListViewItem({"O", "1100", "2100", "90"}))
            ' Button13 reads the focused row, not the selected one.
            f.ListView3.Items(0).Focused = True
            f.Button13.PerformClick()
            f.ListView3.Items(1).Focused = True
            f.Button14.PerformClick()
            ' Button13 fills the station boxes 41 to 44, and Button14 fills the orientation point
            ' boxes 55 to 58.
            Assert.Equal({"S", "1000", "2000", "100", "O", "1100", "2100", "90"},
                         {f.TextBox41.Text, f.TextBox42.Text, f.TextBox43.Text, f.TextBox44.Text, f.TextBox55.Text, f.TextBox56.Text, f.TextBox57.Text, f.TextBox58.Text})
        End Using
    End Sub

    <Fact>
    Sub OrientationGivesTheBearingAndTheModul()
        Using f = OpenForm(1)
            Fill(f.TextBox42, "1000", f.TextBox43, "2000", f.TextBox56, "1100", f.TextBox57, "2100", f.TextBox47, "120")
            f.Button15.PerformClick()
            ' From (1000,2000) to (1100,2100) both offsets are 100, giving bearing 50. Hz 120
            ' minus 50 gives modul 70.
            AssertNumber(50, f.TextBox45.Text)
            AssertNumber(70, f.TextBox46.Text)
            f.TextBox47.Text = "20"
            f.Button15.PerformClick()
            ' Hz 20 minus bearing 50 is -30, which is expected as 370 after adding 400.
            AssertNumber(370, f.TextBox46.Text)
        End Using
    End Sub

    <Fact>
    Sub ComputedPointsAreAddedToTheCoordinates()
        Using f = OpenForm(1)
            ' Result cells 10 to 13 are name, X, Y and Z, and Button16 copies them into a new
            ' coordinate row.
            f.ListView2.Items.Add(New ListViewItem({"1", "T1", "1", "170", "100", "50", "1.5", "50", "0", "100", "T1", "1000", "2050", "100"}))
            f.Button16.PerformClick()
            Assert.Equal({"T1", "1000", "2050", "100"}, Cells(f.ListView3.Items.Cast(Of ListViewItem).Single()))
        End Using
    End Sub
End Class
