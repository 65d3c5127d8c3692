''' <summary>
''' Opens the main window as the program does, and clicks its buttons as a user would, answering
''' with OK any modal dialog that a click opens, so that no test waits for ever.
''' </summary>
Module TestForms

    Function ShowMain() As Main
        Dim F As New Main
        F.Show()
        Return F
    End Function

    ''' <summary>
    ''' Returns the dialog that the click opened and OK closed, or Nothing when none opened.
    ''' </summary>
    Function ClickAndAccept(ByVal Button As Button) As Form
        Dim Dialog As Form = Nothing
        Dim T As New Timer With {.Interval = 100}
        AddHandler T.Tick, Sub()
                               For Each O As Form In Application.OpenForms
                                   If O.Modal Then Dialog = O
                               Next
                               If Dialog IsNot Nothing Then
                                   T.Stop()
                                   Dialog.AcceptButton.PerformClick()
                               End If
                           End Sub
        T.Start()
        Button.PerformClick()
        T.Dispose()
        Return Dialog
    End Function

    ''' <summary>
    ''' The text of a message box that ClickAndAccept returned: Mono's message box paints it from
    ''' this field.
    ''' </summary>
    Function MessageText(ByVal Box As Form) As String
        Return Box.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Box)
    End Function

    ''' <summary>
    ''' A row of the amortization grid as it shows: #, Pmt, Interest, Principle, Balance.
    ''' </summary>
    Function RowText(ByVal F As Main, ByVal Index As Integer) As String
        Dim Cells As New List(Of String)
        For Each C As DataGridViewCell In F.DataGridView1.Rows(Index).Cells
            Cells.Add(C.FormattedValue)
        Next
        Return String.Join(" ", Cells)
    End Function

    Function LastRowText(ByVal F As Main) As String
        Return RowText(F, F.DataGridView1.Rows.Count - 1)
    End Function

    ''' <summary>
    ''' Fills in the loan and clicks Calculate; no message box may open.
    ''' </summary>
    Sub Calculate(ByVal F As Main, ByVal Amount As String, ByVal Interest As String, ByVal Term As String)
        F.Amount1.Text = Amount
        F.Interest1.Text = Interest
        F.Term1.Text = Term
        Dim Box As Form = ClickAndAccept(F.ButtonCalculate)
        Assert.True(Box Is Nothing, "Calculate showed: " & If(Box Is Nothing, "", MessageText(Box)))
    End Sub

End Module
