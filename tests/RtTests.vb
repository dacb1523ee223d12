Public Class RtTests

    <Fact>
    Sub OpenMeasurementsAppendsTheCsvRows()
        Using f = OpenForm(1)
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
            Assert.Equal({"", "T1", "1", "120", "100", "50", "1.5"}, Cells(f.ListView2.Items(0)))

            Fill(f.TextBox36, "", f.TextBox37, "130", f.TextBox38, "", f.TextBox39, "", f.TextBox40, "")
            f.ListView2.Items(1).Selected = True
            f.Button5.PerformClick()
            Assert.Equal({"", "T1", "1", "130", "100", "50", "1.5"}, Cells(f.ListView2.Items(1)))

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
            AssertNumber(50, row(7))
            AssertNumber(0, row(8))
            AssertNumber(100, row(9))
            Assert.Equal("T1", row(10))
            AssertNumber(1000, row(11))
            AssertNumber(2050, row(12))
        End Using
    End Sub

    <Fact>
    Sub HzBelowTheModulWrapsPast400()
        Using f = OpenForm(1)
            f.TextBox46.Text = "350"
            f.ListView2.Items.Add(New ListViewItem({"1", "T1", "1", "50", "100", "50", "1.5"}))
            f.Button2.PerformClick()
            AssertNumber(100, f.ListView2.Items(0).SubItems(9).Text)
        End Using
    End Sub
End Class
