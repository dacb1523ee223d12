''' <summary>
''' Exercises the Trasare tab of Form1 (tab 0) along with the icon, the picture box and exit on both
''' tabs. ListView1 holds points as name, X, Y, Z. Buttons copy the focused row into the station,
''' stake-out or intersection boxes, and Button8 and Button12 compute from those boxes into other
''' boxes. Expected bearings are in grads, measured from the +X axis toward +Y, as the quadrant test
''' shows. Two tests run under ro-RO to check that a decimal-comma culture still reads dotted
''' numbers.
''' </summary>
Public Class TrasareTests

    <Fact>
    Sub StartOpensBothTabsWithIconAndPicture()
        Using f = OpenForm()
            Assert.Equal({"Trasare", "RT"}, f.TabControl1.TabPages.Cast(Of TabPage).Select(Function(t) t.Text))
            Assert.NotNull(f.Icon)
            Assert.NotNull(f.PictureBox1.Image)
        End Using
    End Sub

    <Fact>
    Sub AddToListAddsTheStationRow()
        Using f = OpenForm()
            Fill(f.TextBox1, "S1", f.TextBox2, "1000", f.TextBox3, "2000", f.TextBox4, "100")
            f.Button1.PerformClick()
            Assert.Equal({"S1", "1000", "2000", "100"}, Cells(f.ListView1.Items(0)))
        End Using
    End Sub

    <Fact>
    Sub OpenAppendsPointsAndStopsAtAShortLine()
        Using f = OpenForm()
            f.ListView1.Items.Add("OLD")
            ' Lines with four fields are appended after the existing row. "C 7" has only two
            ' fields, so reading stops there and D is never added.
            Dim path = TempFile("A 1 2 3", "B 4 5 6", "C 7", "D 8 9 10")
            AnswerDialog(f.OpenFileDialog1, path, AddressOf f.OpenToolStripMenuItem.PerformClick)
            Assert.Equal({"OLD", "A", "B"}, f.ListView1.Items.Cast(Of ListViewItem).Select(Function(i) i.Text))
            Assert.Equal({"B", "4", "5", "6"}, Cells(f.ListView1.Items(2)))
        End Using
    End Sub

    <Fact>
    Sub SaveWritesOnePointALine()
        Using f = OpenForm()
            f.ListView1.Items.Add(New ListViewItem({"A", "1", "2", "3"}))
            f.ListView1.Items.Add(New ListViewItem({"B", "4", "5", "6"}))
            Dim path = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".txt")
            AnswerDialog(f.SaveFileDialog1, path, AddressOf f.SaveToolStripMenuItem.PerformClick)
            Assert.Equal("A 1 2 3" & vbCrLf & "B 4 5 6", IO.File.ReadAllText(path))
        End Using
    End Sub

    <Fact>
    Sub ClearListEmptiesIt()
        Using f = OpenForm()
            f.ListView1.Items.Add("A")
            f.StergeListaToolStripMenuItem.PerformClick()
            Assert.Empty(f.ListView1.Items)
        End Using
    End Sub

    <Fact>
    Sub SearchSelectsAndChecksOnlyTheNamedRow()
        Using f = OpenForm()
            For Each name In {"A", "B", "C"}
                f.ListView1.Items.Add(name)
            Next
            ' Row A starts out selected, so the test shows the search clearing that selection.
            f.ListView1.Items(0).Selected = True
            f.TextBox1.Text = "B"
            f.CautaToolStripMenuItem.PerformClick()
            Assert.Equal({False, True, False}, f.ListView1.Items.Cast(Of ListViewItem).Select(Function(i) i.Selected))
            Assert.Equal({False, True, False}, f.ListView1.Items.Cast(Of ListViewItem).Select(Function(i) i.Checked))
            Assert.True(f.ListView1.CheckBoxes)
            ' No row is named Q, and that search is expected to turn the checkboxes off.
            f.TextBox1.Text = "Q"
            f.CautaToolStripMenuItem.PerformClick()
            Assert.False(f.ListView1.CheckBoxes)
        End Using
    End Sub

    <Fact>
    Sub StakeOutGivesDistanceBearingAndHeightDifference()
        Using f = OpenForm()
            f.ListView1.Items.Add(New ListViewItem({"S", "1000", "1000", "100"}))
            f.ListView1.Items.Add(New ListViewItem({"P", "1100", "1100", "105"}))
            f.ListView1.Items(0).Focused = True
            ' Button6 loads the focused row into station boxes 1 to 4, and Button7 loads it into
            ' target boxes 5 to 8.
            f.Button6.PerformClick()
            f.ListView1.Items(1).Focused = True
            f.Button7.PerformClick()
            Assert.Equal({"S", "1000", "1000", "100", "P", "1100", "1100", "105"},
                         {f.TextBox1.Text, f.TextBox2.Text, f.TextBox3.Text, f.TextBox4.Text, f.TextBox5.Text, f.TextBox6.Text, f.TextBox7.Text, f.TextBox8.Text})
            f.Button8.PerformClick()
            ' Offsets of 100 and 100 give a distance of √20000 ≈ 141.421 and a bearing of 50
            ' grads. The height difference is 105 − 100 = 5.
            AssertNumber(141.421, f.TextBox9.Text)
            AssertNumber(50, f.TextBox10.Text)
            AssertNumber(5, f.TextBox11.Text)
        End Using
    End Sub

    <Fact>
    Sub BearingCoversEveryQuadrantAndAxis()
        Using f = OpenForm()
            Fill(f.TextBox2, "1000", f.TextBox3, "1000")
            ' Each entry holds target X, target Y and the expected bearing from (1000,1000). The
            ' three off-axis quadrants give 150, 250 and 350. The four axis points give 0, 100,
            ' 200 and 300, so a zero difference in X or in Y must be handled.
            For Each point In {({"900", "1100", "150"}), ({"900", "900", "250"}), ({"1100", "900", "350"}),
                               ({"1100", "1000", "0"}), ({"1000", "1100", "100"}), ({"900", "1000", "200"}), ({"1000", "900", "300"})}
                Fill(f.TextBox6, point(0), f.TextBox7, point(1))
                f.Button8.PerformClick()
                AssertNumber(CDbl(point(2)), f.TextBox10.Text)
            Next
        End Using
    End Sub

    <Fact>
    Sub PickingWithNoFocusedRowKeepsTheBoxes()
        Using f = OpenForm()
            f.ListView1.Items.Add(New ListViewItem({"S", "1000", "1000", "100"}))
            f.TextBox1.Text = "KEEP"
            ' No row is focused, so Button6 must leave the boxes untouched.
            f.Button6.PerformClick()
            Assert.Equal("KEEP", f.TextBox1.Text)
        End Using
    End Sub

    <Fact>
    Sub LinearIntersectionGivesTheStation()
        Using f = OpenForm()
            f.ListView1.Items.Add(New ListViewItem({"P1", "1000", "1000", "100"}))
            f.ListView1.Items.Add(New ListViewItem({"P2", "1100", "1100", "100"}))
            f.ListView1.Items.Add(New ListViewItem({"P3", "1200", "1000", "90"}))
            Dim buttons = {f.Button9, f.Button10, f.Button11}
            For i As Integer = 0 To 2
                ' Button9, Button10 and Button11 take the focused rows into the three intersection
                ' slots, whose name boxes are TextBox12, TextBox16 and TextBox20.
                f.ListView1.Items(i).Focused = True
                buttons(i).PerformClick()
            Next
            Assert.Equal({"P1", "P2", "P3"}, {f.TextBox12.Text, f.TextBox16.Text, f.TextBox20.Text})
            ' Distances of 100 with zenith 100 stay horizontal. Circles of radius 100 around P1
            ' and P2 meet at (1000,1100) and at (1100,1000), and the test expects the first,
            ' written to TextBox2 to TextBox4.
            Fill(f.TextBox24, "100", f.TextBox26, "100", f.TextBox27, "100", f.TextBox29, "100")
            f.Button12.PerformClick()
            AssertNumber(1000, f.TextBox2.Text)
            AssertNumber(1100, f.TextBox3.Text)
            AssertNumber(100, f.TextBox4.Text)
        End Using
    End Sub

    <Fact>
    Sub LinearIntersectionOnABaselineAlongAnAxis()
        Using f = OpenForm()
            ' P1 and P2 share Y 1000, so the baseline runs along the X axis. 70.7107 is 50√2, so
            ' with a half baseline of 50 the station sits 50 off the midpoint (950,1000), and the
            ' test expects (950,950).
            Fill(f.TextBox13, "1000", f.TextBox14, "1000", f.TextBox15, "100", f.TextBox17, "900", f.TextBox18, "1000", f.TextBox19, "100",
                 f.TextBox24, "70.7107", f.TextBox26, "100", f.TextBox27, "70.7107", f.TextBox29, "100")
            f.Button12.PerformClick()
            AssertNumber(950, f.TextBox2.Text)
            AssertNumber(950, f.TextBox3.Text)
        End Using
    End Sub

    <Fact>
    Sub DecimalCommaCultureKeepsTheStationForStakeOut()
        InCulture("ro-RO", Sub()
                               Using f = OpenForm()
                                   f.ListView1.Items.Add(New ListViewItem({"P1", "1000.5", "1000", "100"}))
                                   f.ListView1.Items.Add(New ListViewItem({"P2", "900.5", "1000", "100"}))
                                   f.ListView1.Items(0).Focused = True
                                   f.Button9.PerformClick()
                                   f.ListView1.Items(1).Focused = True
                                   f.Button10.PerformClick()
                                   ' With a half baseline of 50 and distances of 50.25, the
                                   ' station lies about 5.006 off (950.5,1000). Staking out
                                   ' (1050.5,1000) then measures √(100² + 5.006²) ≈ 100.1252,
                                   ' which holds only if the station kept its decimals.
                                   Fill(f.TextBox24, "50.25", f.TextBox26, "100", f.TextBox27, "50.25", f.TextBox29, "100", f.TextBox6, "1050.5", f.TextBox7, "1000")
                                   f.Button12.PerformClick()
                                   f.Button8.PerformClick()
                                   AssertNumber(100.1252, f.TextBox9.Text)
                               End Using
                           End Sub)
    End Sub

    <Fact>
    Sub BlankZenithTakesTheDistanceAsHorizontalAndBlankPointsWriteNoStation()
        Using f = OpenForm()
            Fill(f.TextBox24, "70", f.TextBox27, "80")
            ' With the zeniths and all points left blank, a modal form must open and be accepted.
            ' The distances are then copied unchanged into TextBox33 and TextBox34, and the
            ' station boxes stay empty.
            Assert.True(AcceptModal(AddressOf f.Button12.PerformClick))
            Assert.Equal({"70", "80"}, {f.TextBox33.Text, f.TextBox34.Text})
            Assert.Equal({"", ""}, {f.TextBox2.Text, f.TextBox3.Text})
        End Using
    End Sub

    <Fact>
    Sub CalculatorPictureGrowsOnHoverAndStartsTheCalculator()
        Using f = OpenForm()
            ' Calls Control's protected event raisers by reflection, since the test cannot raise
            ' the mouse and click events on PictureBox1 directly.
            Dim raise = Sub(name As String) GetType(Control).GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.PictureBox1, {EventArgs.Empty})
            raise("OnMouseEnter")
            Assert.Equal(New Drawing.Size(60, 60), f.PictureBox1.Size)
            raise("OnMouseLeave")
            Assert.Equal(New Drawing.Size(50, 50), f.PictureBox1.Size)
            Dim calculators = Function() Process.GetProcesses().Where(Function(p) p.ProcessName.Contains("calc")).Select(Function(p) p.Id).ToArray()
            Dim before = calculators()
            raise("OnClick")
            ' The pause gives the new process time to appear. Single fails if no new process with
            ' "calc" in its name starts, or if more than one does, and Kill ends the one that
            ' started.
            Threading.Thread.Sleep(1000)
            Dim started = calculators().Except(before).Single()
            Process.GetProcessById(started).Kill()
        End Using
    End Sub

    <Fact>
    Sub ExitOnEitherTabClosesTheProgram()
        For tab As Integer = 0 To 1
            ' The form is not wrapped in Using, because the Exit item is expected to dispose it;
            ' the loop checks the Exit item on each tab.
            Dim f = OpenForm(tab)
            If tab = 0 Then f.ExitToolStripMenuItem.PerformClick() Else f.ExitToolStripMenuItem1.PerformClick()
            Assert.True(f.IsDisposed)
        Next
    End Sub
End Class
