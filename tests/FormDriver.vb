' Drives Form1 as a user does: shows it, picks a tab, answers its file dialogs.
Module FormDriver

    Function OpenForm(Optional tab As Integer = 0) As Form1
        Dim f As New Form1()
        f.Show()
        f.TabControl1.SelectedIndex = tab
        Application.DoEvents()
        Return f
    End Function

    ' Runs click while a file dialog opens, and accepts the dialog with fileName.
    Sub AnswerDialog(dialog As FileDialog, fileName As String, click As Action)
        dialog.FileName = fileName
        AcceptModal(click)
    End Sub

    ' Runs click, accepts the modal form (a dialog or message box) that it opens, and tells
    ' whether one opened.
    Function AcceptModal(click As Action) As Boolean
        Dim accepted As Boolean
        Dim timer As New Timer With {.Interval = 300}
        AddHandler timer.Tick, Sub()
                                   For Each open As Form In Application.OpenForms
                                       If open.Modal AndAlso open.AcceptButton IsNot Nothing Then
                                           timer.Stop()
                                           accepted = True
                                           open.AcceptButton.PerformClick()
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
        click()
        timer.Dispose()
        Return accepted
    End Function

    ' Runs body with the thread's culture set to name, as on a machine in that country.
    Sub InCulture(name As String, body As Action)
        Dim thread = Threading.Thread.CurrentThread, culture = thread.CurrentCulture
        thread.CurrentCulture = New Globalization.CultureInfo(name)
        Try
            body()
        Finally
            thread.CurrentCulture = culture
        End Try
    End Sub

    Sub Fill(ParamArray boxesAndTexts() As Object)
        For i As Integer = 0 To boxesAndTexts.Length - 1 Step 2
            CType(boxesAndTexts(i), TextBox).Text = CStr(boxesAndTexts(i + 1))
        Next
    End Sub

    Function Cells(item As ListViewItem) As String()
        Return item.SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(s) s.Text).ToArray()
    End Function

    Sub AssertNumber(expected As Double, text As String)
        Assert.Equal(expected, CDbl(text), 3)
    End Sub

    Function TempFile(ParamArray lines() As String) As String
        Dim path As String = IO.Path.GetTempFileName()
        IO.File.WriteAllText(path, String.Join(vbCrLf, lines))
        Return path
    End Function
End Module
