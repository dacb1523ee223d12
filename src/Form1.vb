' A surveying calculator: points are rows of name, N(X), E(Y) and height in ListView1 and
' ListView3, typed in, loaded from or saved to space-separated text, and copied into groups of
' text boxes by the focused-row buttons. Button8 turns two such points into a distance, a bearing
' in grads (0 to 400, through Bearing) and a height difference, and Button12 places a new point
' from measured distances to two known points, writing it to TextBox2 to TextBox4. Station
' observations sit in ListView2, loaded from comma-separated text or added by Button3. They need
' an order of clicks: Button13 and Button14 pick the station and orientation point, Button15 turns
' them into TextBox46, Button2 computes every row, and Button16 copies the results into ListView3.
' All state is shared through the controls' text.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim item As New ListViewItem
        item.Text = TextBox1.Text
        item.SubItems.Add(TextBox2.Text)
        item.SubItems.Add(TextBox3.Text)
        item.SubItems.Add(TextBox4.Text)
        ' The column order of name, N(X), E(Y) and height matches the save and load format.
        ListView1.Items.Add(item)
        ' Only the local reference is dropped; ListView1 keeps the row.
        item = Nothing

    End Sub

    Private Sub Button6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Try
            ' With no focused row FocusedItem is Nothing and this throws, so the empty Catch
            ' leaves the boxes as they were; a row with fewer than four subitems fills the first
            ' boxes and then stops.
            Dim indx As Integer = ListView1.FocusedItem.Index
            TextBox1.Text = ListView1.Items.Item(indx).Text()
            TextBox2.Text = ListView1.Items.Item(indx).SubItems(1).Text()
            TextBox3.Text = ListView1.Items.Item(indx).SubItems(2).Text()
            TextBox4.Text = ListView1.Items.Item(indx).SubItems(3).Text()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Fills the second point, the end that Button8 measures to from TextBox2 to TextBox4.
    ''' </summary>
    Private Sub Button7_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Try
            Dim indx As Integer = ListView1.FocusedItem.Index
            TextBox5.Text = ListView1.Items.Item(indx).Text()
            TextBox6.Text = ListView1.Items.Item(indx).SubItems(1).Text()
            TextBox7.Text = ListView1.Items.Item(indx).SubItems(2).Text()
            TextBox8.Text = ListView1.Items.Item(indx).SubItems(3).Text()

        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button8_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Dim dX, dY As Double

        ' Val reads the leading number with "." as the decimal sign and gives 0 for empty or
        ' non-numeric text, so a blank box counts as 0. For a start at (100, 200) and an end at
        ' (97, 203): dX = -3, dY = 3, distance about 4.243 and bearing 150.
        dX = Val(TextBox6.Text) - Val(TextBox2.Text)
        dY = Val(TextBox7.Text) - Val(TextBox3.Text)
        TextBox9.Text = Math.Sqrt(dX ^ 2 + dY ^ 2)
        TextBox10.Text = Bearing(dX, dY)

        ' As a Single the height difference keeps about seven significant digits before CStr
        ' formats it.
        Dim dZ As Single
        dZ = Val(TextBox8.Text) - Val(TextBox4.Text)
        TextBox11.Text = CStr(dZ)
    End Sub

    Private Function Bearing(ByVal dX As Double, ByVal dY As Double) As Double
        ' Atan(dY / dX) is the angle from the N(X) axis toward E(Y), and each branch shifts it
        ' into its quadrant so results run from 0 to 400 grads. For example, dX = -3 and dY = 3
        ' give -50 + 200 = 150. A zero difference falls into a branch too: dY / dX is then 0 or
        ' +-Infinity, whose Atan is 0 or +-100 grads.
        If dX >= 0 And dY >= 0 Then
            ' When both differences are 0, 0 / 0 is NaN and so is the bearing. In the last branch
            ' dX = 3 and dY = -3 give -50 + 400 = 350.
            Bearing = Math.Atan(dY / dX) / Math.PI * 200
        ElseIf dX < 0 And dY >= 0 Then
            Bearing = Math.Atan(dY / dX) / Math.PI * 200 + 200
        ElseIf dX < 0 And dY < 0 Then
            Bearing = Math.Atan(dY / dX) / Math.PI * 200 + 200
        ElseIf dX >= 0 And dY < 0 Then
            Bearing = Math.Atan(dY / dX) / Math.PI * 200 + 400
        End If
    End Function

    ''' <summary>
    ''' TextBox13 to TextBox15 hold the first known point that Button12 measures from, including its
    ''' height.
    ''' </summary>
    Private Sub Button9_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Try
            Dim indx As Integer = ListView1.FocusedItem.Index
            TextBox12.Text = ListView1.Items.Item(indx).Text()
            TextBox13.Text = ListView1.Items.Item(indx).SubItems(1).Text()
            TextBox14.Text = ListView1.Items.Item(indx).SubItems(2).Text()
            TextBox15.Text = ListView1.Items.Item(indx).SubItems(3).Text()

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' TextBox17 to TextBox19 hold the second known point for Button12.
    ''' </summary>
    Private Sub Button10_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Try
            Dim indx As Integer = ListView1.FocusedItem.Index
            TextBox16.Text = ListView1.Items.Item(indx).Text()
            TextBox17.Text = ListView1.Items.Item(indx).SubItems(1).Text()
            TextBox18.Text = ListView1.Items.Item(indx).SubItems(2).Text()
            TextBox19.Text = ListView1.Items.Item(indx).SubItems(3).Text()

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Fills TextBox20 to TextBox23 the same way.
    ''' </summary>
    Private Sub Button11_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Try
            Dim indx As Integer = ListView1.FocusedItem.Index
            TextBox20.Text = ListView1.Items.Item(indx).Text()
            TextBox21.Text = ListView1.Items.Item(indx).SubItems(1).Text()
            TextBox22.Text = ListView1.Items.Item(indx).SubItems(2).Text()
            TextBox23.Text = ListView1.Items.Item(indx).SubItems(3).Text()

        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button12_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Dim pL1, pL2, dL, pL, pS1N As Double
        Dim lpl1, lpl2, lpl As Double
        Dim pN1pr, pX, pY As Double
        Try
            ' Comparing with Nothing is true for empty text, so with no zenith angle the distance
            ' is taken as already horizontal. With one, the slope distance is reduced by sin of
            ' the angle in grads: 100 at 90 grads gives about 98.77. A non-numeric distance throws
            ' into the empty Catch and pL1 stays 0.
            If TextBox26.Text = Nothing Then
                TextBox33.Text = TextBox24.Text
                pL1 = Double.Parse(TextBox24.Text, CultureInfo.InvariantCulture)
            Else : pL1 = Val(TextBox24.Text) * Math.Sin(Val(TextBox26.Text) * Math.PI / 200)
                TextBox33.Text = CStr(pL1)
            End If
        Catch ex As Exception
        End Try
        Try
            If TextBox29.Text = Nothing Then
                TextBox34.Text = TextBox27.Text
                pL2 = Double.Parse(TextBox27.Text, CultureInfo.InvariantCulture)
            Else : pL2 = Val(TextBox27.Text) * Math.Sin(Val(TextBox29.Text) * Math.PI / 200)
                TextBox34.Text = CStr(pL2)
            End If
        Catch ex As Exception
        End Try
        ' The third distance is reduced the same way and shown in TextBox35; the coordinate steps
        ' below use pL1 and pL2.
        Try
            If TextBox32.Text = Nothing Then
                TextBox35.Text = TextBox30.Text
                pL = Double.Parse(TextBox30.Text, CultureInfo.InvariantCulture)
            Else : pL = Val(TextBox30.Text) * Math.Sin(Val(TextBox32.Text) * Math.PI / 200)
                TextBox35.Text = CStr(pL)
            End If
        Catch ex As Exception
        End Try
        Try
            Dim dX, dY As Double
            ' The baseline runs from the first known point (TextBox13, TextBox14) to the second
            ' (TextBox17, TextBox18); a non-numeric coordinate throws into the message box and
            ' leaves TextBox2 and TextBox3 unchanged.
            dX = Double.Parse(TextBox17.Text, CultureInfo.InvariantCulture) - Double.Parse(TextBox13.Text, CultureInfo.InvariantCulture)
            dY = Double.Parse(TextBox18.Text, CultureInfo.InvariantCulture) - Double.Parse(TextBox14.Text, CultureInfo.InvariantCulture)
            dL = Math.Sqrt(dX ^ 2 + dY ^ 2)
            pS1N = Bearing(dX, dY)

            ' Law of cosines for the angle at the first known point, in grads. With dL = 10, pL1 =
            ' 6 and pL2 = 8: (100 + 36 - 64) / 120 = 0.6, so about 59.03. Distances that cannot
            ' form a triangle, or a zero pL1, give NaN without an exception, and the new point is
            ' then written as NaN.
            lpl1 = Math.Acos((dL ^ 2 + pL1 ^ 2 - pL2 ^ 2) / (2 * dL * pL1)) / Math.PI * 200
            ' The matching angle at the second point, about 40.97 in the example; the position
            ' below is built from lpl1 alone.
            lpl2 = Math.Acos((dL ^ 2 + pL2 ^ 2 - pL1 ^ 2) / (2 * dL * pL2)) / Math.PI * 200

            ' Adding this angle to the baseline bearing puts the new point on the clockwise side
            ' (the right, with N(X) up) of the line from the first to the second known point.
            lpl = pS1N + lpl1
            ' Cos gives the N(X) offset and sin the E(Y) offset, because bearings here are
            ' measured from the N(X) axis, as in Bearing.
            pX = Math.Cos(lpl * Math.PI / 200) * pL1 + Double.Parse(TextBox13.Text, CultureInfo.InvariantCulture)
            ' Continuing the example with known points (0, 0) and (10, 0): lpl is about 59.03, so
            ' pX = 0.6 * 6 = 3.6 and pY = 0.8 * 6 = 4.8, which is 8 from the second point.
            pY = Math.Sin(lpl * Math.PI / 200) * pL1 + Double.Parse(TextBox14.Text, CultureInfo.InvariantCulture)
            ' Written with "." as Val reads them back, whatever the culture.
            TextBox2.Text = pX.ToString(CultureInfo.InvariantCulture)
            TextBox3.Text = pY.ToString(CultureInfo.InvariantCulture)
        Catch ex As Exception
            MsgBox(("Error" & vbCrLf & ex.Message), MsgBoxStyle.Exclamation, "Error ")
        End Try
        Try
            ' pN1pr is declared outside this Try so the averaging block below can read it; if this
            ' block fails it stays 0.
            Dim pN1 As Double

            ' de la centru in nord inainte 1
            pN1 = Val(TextBox24.Text) * Math.Cos(Val(TextBox26.Text) * Math.PI / 200)
            ' The slope distance times cos of the zenith angle is the height difference; a blank
            ' angle box reads as 0, so cos is 1 and the whole distance counts as height.
            TextBox25.Text = CStr(pN1)
            pN1pr = pN1 + Val(TextBox15.Text)
        Catch ex As Exception
        End Try
        Try
            Dim pN2, pN2pr As Double

            ' de la centru in nord inainte 2
            pN2 = Val(TextBox27.Text) * Math.Cos(Val(TextBox29.Text) * Math.PI / 200)
            TextBox28.Text = CStr(pN2)
            pN2pr = pN2 + Val(TextBox19.Text)
            ' The two height estimates are averaged, for example 105.2 and 105.4 give 105.3. With
            ' TextBox2 and TextBox3 this fills the point group that Button1 adds to ListView1
            ' under the name in TextBox1.
            TextBox4.Text = ((pN1pr + pN2pr) / 2).ToString(CultureInfo.InvariantCulture)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub PictureBox1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' Launches the executable at this fixed path.
        System.Diagnostics.Process.Start("C:\Windows\system32\calc.exe")
    End Sub

    Private Sub PictureBox1_MouseEnter1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.MouseEnter
        PictureBox1.Width = 60
        PictureBox1.Height = 60
        ' Growing from 50 to 60 pixels while the corner moves left 7 and up 4 keeps the picture
        ' close to its old centre; MouseLeave restores exactly the size and place.
        PictureBox1.Location = New Point(1135, 34)

    End Sub

    Private Sub PictureBox1_MouseLeave1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.MouseLeave
        PictureBox1.Width = 50
        PictureBox1.Height = 50
        PictureBox1.Location = New Point(1142, 38)
    End Sub

    Private Sub SaveToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click, SalveazaToolStripMenuItem.Click
        If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' Both menu items share this handler, and sender picks the list: SalveazaToolStripMenuItem
        ' saves ListView3, the other ListView1.
        Dim list As ListView = If(sender Is SalveazaToolStripMenuItem, ListView3, ListView1)
        Dim aFile As String = SaveFileDialog1.FileName
        Dim vFile As String = ""
        Dim lvwItem As ListViewItem
        Try
            For Each lvwItem In list.Items
                ' Each row becomes four space-separated fields. A value with a space in it splits
                ' into extra fields when read back, and the loader takes only the first four. A
                ' row with fewer than four subitems throws here, and the rows before it are still
                ' written.
                vFile = vFile & lvwItem.Text & " " & lvwItem.SubItems(1).Text & " " & lvwItem.SubItems(2).Text & " " & lvwItem.SubItems(3).Text & vbCrLf
            Next
            ' Trim removes the final line break; an empty last line would make the loader's
            ' delimArr(1) throw.
            vFile = vFile.Trim
        Catch ex As Exception
        End Try

        Try
            ' Either call failing shows the message and leaves the file as that call left it.
            If My.Computer.FileSystem.FileExists(aFile) Then My.Computer.FileSystem.DeleteFile(aFile)
            My.Computer.FileSystem.WriteAllText(aFile, (vFile), False)
        Catch ex As Exception
            MsgBox(("Error" & vbCrLf & ex.Message), MsgBoxStyle.Exclamation, "Error ")
        End Try
    End Sub

    Private Sub OpenToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click, DeschideFisierCoordonateToolStripMenuItem.Click
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' As in saving, sender picks the target list, and loaded rows are appended to what it
        ' already holds.
        Dim list As ListView = If(sender Is DeschideFisierCoordonateToolStripMenuItem, ListView3, ListView1)
        Dim FilePath As String = OpenFileDialog1.FileName
        Try
            Dim allines As String = My.Computer.FileSystem.ReadAllText(FilePath)
            ' The TextBox only splits the text into lines through its Lines property.
            Dim TB As New TextBox
            TB.Text = allines
            Dim delimArr As String()
            Dim item As ListViewItem
            For Each line As String In TB.Lines
                ' Splitting on single spaces turns two spaces in a row into an empty field. A line
                ' with fewer than four fields throws on the index and the Catch ends the load,
                ' keeping rows already added; fields past the fourth are ignored.
                delimArr = line.Split(New Char() {" "c})
                Dim item0 As String = delimArr(0)
                Dim item1 As String = delimArr(1)
                Dim item2 As String = delimArr(2)
                Dim item3 As String = delimArr(3)

                item = New ListViewItem(item0)
                item.SubItems.Add(item1)
                item.SubItems.Add(item2)
                item.SubItems.Add(item3)

                list.Items.AddRange(New ListViewItem() {item})
            Next

        Catch ex As Exception
        End Try
    End Sub

    Private Sub StergeListaToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StergeListaToolStripMenuItem.Click, StergeCoordonateToolStripMenuItem.Click
        ' StergeCoordonateToolStripMenuItem clears ListView3; the other item clears ListView1.
        If sender Is StergeCoordonateToolStripMenuItem Then ListView3.Items.Clear() Else ListView1.Items.Clear()
    End Sub

    Private Sub ExitToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click, ExitToolStripMenuItem1.Click
        Me.Close()
    End Sub

    Private Sub DeschideFisierToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeschideFisierToolStripMenuItem.Click
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        Dim FilePath As String = OpenFileDialog1.FileName
        Try
            Dim allines As String = My.Computer.FileSystem.ReadAllText(FilePath)
            Dim TB As New TextBox
            TB.Text = allines
            ' All double quotes are removed so quoted fields become plain text; a comma inside
            ' quotes still splits the field.
            TB.Text = Replace(TB.Text, Chr(34), "")
            Dim delimArr As String()
            Dim item As ListViewItem

            For Each line As String In TB.Lines
                ' Each line needs seven comma-separated fields, the columns 0 to 6 that Button2,
                ' Button3 and Button5 address; a shorter line throws and stops the load.
                delimArr = line.Split(New Char() {","c})
                Dim item0 As String = delimArr(0)
                Dim item1 As String = delimArr(1)
                Dim item2 As String = delimArr(2)
                Dim item3 As String = delimArr(3)
                Dim item4 As String = delimArr(4)
                Dim item5 As String = delimArr(5)
                Dim item6 As String = delimArr(6)

                item = New ListViewItem(item0)
                item.SubItems.Add(item1)
                item.SubItems.Add(item2)
                item.SubItems.Add(item3)
                item.SubItems.Add(item4)
                item.SubItems.Add(item5)
                item.SubItems.Add(item6)

                ListView2.Items.AddRange(New ListViewItem() {item})
            Next

        Catch ex As Exception
        End Try

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim azP1, azP2, dP1P2, pNZ1, pLZ2, pNZ2 As Double
        For i As Integer = 0 To ListView2.Items.Count - 1
            ' Seven subitems (7 to 13) are appended on the first run, and the results below are
            ' written to these fixed indices.
            If ListView2.Items(i).SubItems.Count < 14 Then
                ListView2.Items(i).SubItems.Add(0)
                ListView2.Items(i).SubItems.Add(0)
                ListView2.Items(i).SubItems.Add(0)
                ListView2.Items(i).SubItems.Add(0)
                ListView2.Items(i).SubItems.Add(0)
                ListView2.Items(i).SubItems.Add(0)
                ListView2.Items(i).SubItems.Add(0)
            End If
            ' Column 10 carries the point name from column 1, so Button16 can copy it to
            ' ListView3.
            ListView2.Items(i).SubItems(10).Text = ListView2.Items(i).SubItems(1).Text

            ' Double.Parse throws on an empty or non-numeric cell, and the Catch below skips just
            ' that row. The measured cells are read with ".", as the file has them.
            Try
                azP2 = Double.Parse(ListView2.Items(i).SubItems(3).Text, CultureInfo.InvariantCulture)
                azP1 = Val(TextBox46.Text)
                ' The reading is turned from the circle's zero into a bearing using TextBox46 from
                ' Button15. With TextBox46 = 350, a reading of 20 gives 20 + 50 = 70; a reading
                ' equal to TextBox46 gives 400, the same direction as 0.
                If azP2 > azP1 Then dP1P2 = azP2 - azP1 Else dP1P2 = azP2 + (400 - azP1)
                ' The Double is written in the current culture, and CDbl below reads it back in
                ' that same culture.
                ListView2.Items(i).SubItems(9).Text = dP1P2

                ' Column 7 is the horizontal distance: column 5 times sin of column 4 in grads, so
                ' 50 at 100 grads gives 50.
                ListView2.Items(i).SubItems(7).Text = Double.Parse(ListView2.Items(i).SubItems(5).Text, CultureInfo.InvariantCulture) * Math.Sin(Double.Parse(ListView2.Items(i).SubItems(4).Text, CultureInfo.InvariantCulture) * Math.PI / 200)

                ' The station coordinates come from TextBox42 and TextBox43, which Button13 fills from
                ' ListView3. The point is written with "." because it goes back there.
                ListView2.Items(i).SubItems(11).Text = (Math.Cos(CDbl(ListView2.Items(i).SubItems(9).Text) * Math.PI / 200) * CDbl(ListView2.Items(i).SubItems(7).Text) + Val(TextBox42.Text)).ToString(CultureInfo.InvariantCulture)

                ListView2.Items(i).SubItems(12).Text = (Math.Sin(CDbl(ListView2.Items(i).SubItems(9).Text) * Math.PI / 200) * CDbl(ListView2.Items(i).SubItems(7).Text) + Val(TextBox43.Text)).ToString(CultureInfo.InvariantCulture)
                ' TextBox49 is added to the height difference and column 6 is subtracted from it.
                pNZ2 = Val(TextBox49.Text) : pLZ2 = Double.Parse(ListView2.Items(i).SubItems(6).Text, CultureInfo.InvariantCulture)
                pNZ1 = Double.Parse(ListView2.Items(i).SubItems(5).Text, CultureInfo.InvariantCulture) * Math.Cos(Double.Parse(ListView2.Items(i).SubItems(4).Text, CultureInfo.InvariantCulture) * Math.PI / 200)
                ' Column 8 is the height difference. With column 5 = 50 and column 4 = 100, pNZ1
                ' is 0, so TextBox49 = 1.5 and column 6 = 1.7 give -0.2.
                ListView2.Items(i).SubItems(8).Text = pNZ1 + pNZ2 - pLZ2

                ' Adding the station height from TextBox44 gives the point's height, for example
                ' -0.2 + 100 = 99.8.
                ListView2.Items(i).SubItems(13).Text = (CDbl(ListView2.Items(i).SubItems(8).Text) + Val(TextBox44.Text)).ToString(CultureInfo.InvariantCulture)

            Catch ex As Exception
            End Try

        Next
    End Sub

    Private Sub StergeListaToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StergeListaToolStripMenuItem1.Click
        ListView2.Items.Clear()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim item As New ListViewItem
        ' The item's own text, column 0, stays empty; column 1 is the name and column 2 the
        ' constant 1, so the measured values land in columns 3 to 6 where Button2 reads them.
        item.SubItems.Add(TextBox36.Text) : item.SubItems.Add((1))
        item.SubItems.Add(TextBox37.Text) : item.SubItems.Add(TextBox38.Text)
        item.SubItems.Add(TextBox39.Text) : item.SubItems.Add(TextBox40.Text)
        ListView2.Items.Add(item)
        item = Nothing
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim item As ListViewItem
        Try
            For Each item In ListView2.SelectedItems()
                ' Any exception ends the loop without a message.
                item.Remove()
            Next
        Catch ex As Exception
        End Try

    End Sub

    Private Sub CautaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CautaToolStripMenuItem.Click
        ' The check boxes show only when some row's name matches.
        ListView1.CheckBoxes = False
        For i As Integer = 0 To ListView1.Items.Count - 1
            ListView1.Items(i).Checked = False
            ListView1.Items(i).Selected = False
            ' Each row whose name equals TextBox1 is checked and selected, and EnsureVisible
            ' leaves the list scrolled to the last such row; earlier marks are cleared on every
            ' search.
            If TextBox1.Text = ListView1.Items(i).Text Then
                ListView1.CheckBoxes = True
                ListView1.Items(i).Checked = True
                ListView1.Items(i).Selected = True
                ListView1.Items(i).EnsureVisible()
            End If
        Next
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Try
            ' Only non-empty boxes overwrite cells of the first selected row, so a blank box keeps
            ' the old value; with no selection SelectedItems(0) throws and nothing changes.
            If TextBox36.Text <> Nothing Then ListView2.SelectedItems(0).SubItems(1).Text = TextBox36.Text
            If TextBox37.Text <> Nothing Then ListView2.SelectedItems(0).SubItems(3).Text = TextBox37.Text
            If TextBox38.Text <> Nothing Then ListView2.SelectedItems(0).SubItems(4).Text = TextBox38.Text
            If TextBox39.Text <> Nothing Then ListView2.SelectedItems(0).SubItems(5).Text = TextBox39.Text
            If TextBox40.Text <> Nothing Then ListView2.SelectedItems(0).SubItems(6).Text = TextBox40.Text
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The station point: TextBox42 to TextBox44 are read by Button2 and Button15.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Try
            Dim indx As Integer = ListView3.FocusedItem.Index
            TextBox41.Text = ListView3.Items.Item(indx).Text()
            TextBox42.Text = ListView3.Items.Item(indx).SubItems(1).Text()
            TextBox43.Text = ListView3.Items.Item(indx).SubItems(2).Text()
            TextBox44.Text = ListView3.Items.Item(indx).SubItems(3).Text()

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The orientation point, whose coordinates Button15 reads from TextBox56 and TextBox57.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Try
            Dim indx As Integer = ListView3.FocusedItem.Index
            TextBox55.Text = ListView3.Items.Item(indx).Text()
            TextBox56.Text = ListView3.Items.Item(indx).SubItems(1).Text()
            TextBox57.Text = ListView3.Items.Item(indx).SubItems(2).Text()
            TextBox58.Text = ListView3.Items.Item(indx).SubItems(3).Text()

        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        Dim dX, dY, orientare, modul As Double

        ' The bearing from the station to the orientation point, as the stake-out button takes
        ' it: the N(X) difference is the cosine side.
        dX = Val(TextBox56.Text) - Val(TextBox42.Text)
        dY = Val(TextBox57.Text) - Val(TextBox43.Text)
        orientare = Bearing(dX, dY)
        ' The bearing is shown in the current culture.
        TextBox45.Text = orientare

        ' Button2 subtracts this value from every Hz reading to get the target's bearing.
        modul = Val(TextBox47.Text) - orientare
        ' Negative results wrap into 0 to 400: TextBox47 = 10 with a bearing of 350 gives -340 +
        ' 400 = 60.
        If modul < 0 Then modul = modul + 400
        TextBox46.Text = modul.ToString(CultureInfo.InvariantCulture)
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        Dim item As ListViewItem
        Try
            ' Rows Button2 has not extended lack column 10, so they throw and end the copy,
            ' keeping rows already added. Rows whose computation failed are copied with the values
            ' their columns 11 to 13 held.
            For Each row As ListViewItem In ListView2.Items
                item = New ListViewItem(row.SubItems(10).Text)
                item.SubItems.Add(row.SubItems(11).Text)
                item.SubItems.Add(row.SubItems(12).Text)
                item.SubItems.Add(row.SubItems(13).Text)
                ListView3.Items.Add(item)
            Next
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' WithEvents lets the Handles clauses attach to these controls, and the shared menu handlers
    ''' tell the items apart by comparing sender with them.
    ''' </summary>
    Friend WithEvents DeschideFisierCoordonateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents StergeCoordonateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
