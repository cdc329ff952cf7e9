''' <summary>
''' Each test opens the real Form1, clicks its own buttons in turn and reads what txtOut then holds.
''' </summary>
Public Class Form1Tests

    ''' <summary>
    ''' Display ends each of five slots with a line break even when the slot is empty, so an empty
    ''' list reads as five bare CR LF pairs.
    ''' </summary>
    Private Const FiveEmptyLines As String = vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf

    ''' <summary>
    ''' Each call builds a new Form1, so no test sees slots filled by another test.
    ''' </summary>
    Private Shared Function ClickThenRead(ParamArray buttonNames As String()) As String
        Using form As New Form1
            ' The form is shown first because PerformClick only raises Click on a button that can
            ' be selected.
            form.Show()
            For Each buttonName As String In buttonNames
                ' Controls looks only at the form's direct children, so each named button must sit
                ' directly on the form.
                CType(form.Controls(buttonName), Button).PerformClick()
            Next
            ' The text is read before End Using disposes the form.
            Return form.Controls("txtOut").Text
        End Using
    End Function

    <Fact>
    Public Sub MenThenDisplayShowsTheFiveMenInSlotOrder()
        Assert.Equal("George Washington" & vbCrLf & "Abraham Lincoln" & vbCrLf & "Franklin Roosevelt" & vbCrLf &
                     "Harry Truman" & vbCrLf & "John Kennedy" & vbCrLf, ClickThenRead("btnMen", "btnDisplay"))
    End Sub

    <Fact>
    Public Sub WomenReplaceTheMenAndDisplayShowsThemInSlotOrder()
        ' Only the women appear, so a fill overwrites all five slots rather than appending to
        ' them.
        Assert.Equal("Martha Washington" & vbCrLf & "Mary Lincoln" & vbCrLf & "Elanore Roosevelt" & vbCrLf &
                     "Bess Truman" & vbCrLf & "Jaqueline Kennedy" & vbCrLf, ClickThenRead("btnMen", "btnWomen", "btnDisplay"))
    End Sub

    <Fact>
    Public Sub ClearAfterAFillThenDisplayShowsFiveEmptyLines()
        Assert.Equal(FiveEmptyLines, ClickThenRead("btnMen", "btnClear", "btnDisplay"))
    End Sub

    <Fact>
    Public Sub DisplayBeforeAnyFillShowsFiveEmptyLines()
        Assert.Equal(FiveEmptyLines, ClickThenRead("btnDisplay"))
    End Sub

End Class
