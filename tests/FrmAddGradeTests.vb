''' <summary>
''' Drives an add-grade form through its real input paths and checks what it shows. Each test opens
''' a fresh form through Opened. It then feeds keys through KeyForm.Press, or clicks buttons with
''' PerformClick. Last, it reads back the grade lists, counters, checked radio buttons, marker
''' positions, panel visibility and window size. Grades and titles are expected to stay in step
''' across the three panels, so a change made on one shows on all three. Marker checks go through
''' AssertMarker, which maps an average from 4 for A down to 0 for E onto the bar width.
''' </summary>
Public Class FrmAddGradeTests
    ' Keys reach the form's own KeyDown handling through the protected OnKeyDown.
    Private Class KeyForm
        Inherits FrmAddGrade

        Public Sub Press(key As Keys)
            OnKeyDown(New KeyEventArgs(key))
        End Sub
    End Class

    Private Shared Function Opened() As KeyForm
        Dim form As New KeyForm()
        ' Showing the form lets child controls report Visible and lets Focus and ActiveControl
        ' work, which the layout, placeholder and focus checks rely on.
        form.Show()
        Return form
    End Function

    Private Shared Sub Add(form As KeyForm, ParamArray grades() As Keys)
        For Each grade In grades
            ' Each grade key checks that grade, then Enter adds whichever grade is checked.
            form.Press(grade)
            form.Press(Keys.Enter)
        Next
    End Sub

    ' The marker's x for an average (A 4 ... E 0) on a bar of the given panel.
    Private Shared Sub AssertMarker(bar As Panel, marker As PictureBox, average As Decimal)
        ' A puts the marker at the bar's left edge and E at its right edge; an average of 10/3 on
        ' a 200-pixel bar gives 200 - 200 * 10 / 12, about 33.
        Dim expected = CInt(bar.Width - bar.Width * average / 4)
        ' One pixel either way tolerates a different rounding of the same position.
        Assert.InRange(marker.Left, expected - 1, expected + 1)
    End Sub

    Private Shared Function Items(list As ListBox) As String()
        Return list.Items.Cast(Of String)().ToArray()
    End Function

    <Fact>
    Public Sub AddGradeListsEveryGradeCountsThemAndMovesTheMarkers()
        Using form = Opened()
            ' The shortcut checks A on every panel; a click then checks a grade on the shown one.
            form.Press(Keys.A)
            ' A, B, B averages (4 + 3 + 3) / 3 = 10/3, the value checked on all three bars below.
            For Each grade In {form.RdbLA, form.RdbLB, form.RdbLB}
                grade.Checked = True
                form.BtnAddGradeL.PerformClick()
            Next

            ' Every grade went through the large panel's button, yet all three lists must hold it.
            For Each list In {form.ListGradesL, form.ListGradesM, form.ListGradesS}
                Assert.Equal({"A", "B", "B"}, Items(list))
            Next
            For Each counter In {form.TxtIncrementL, form.TxtIncrementM, form.TxtIncrementS}
                Assert.Equal("3", counter.Text)
            Next
            AssertMarker(form.PnlAvgL, form.LinAvgL, 10D / 3)
            AssertMarker(form.PnlAvgM, form.LinAvgM, 10D / 3)
            AssertMarker(form.PnlAvgS, form.LinAvgS, 10D / 3)
        End Using
    End Sub

    <Fact>
    Public Sub ShortcutsCheckAddAndResetUnlessATitleHasFocus()
        Using form = Opened()
            Dim letters = {Keys.A, Keys.B, Keys.C, Keys.D, Keys.E}
            Dim digits = {Keys.D1, Keys.D2, Keys.D3, Keys.D4, Keys.D5}
            Dim large = {form.RdbLA, form.RdbLB, form.RdbLC, form.RdbLD, form.RdbLE}
            Dim medium = {form.RdbMA, form.RdbMB, form.RdbMC, form.RdbMD, form.RdbME}
            Dim small = {form.RdbSA, form.RdbSB, form.RdbSC, form.RdbSD, form.RdbSE}
            For i = 0 To 4
                For Each key In {letters(i), digits(i)}
                    ' Pressing C first makes sure the check comes from the key under test; digits
                    ' 1 to 5 must select the same grades as A to E.
                    form.Press(Keys.C)
                    form.Press(key)
                    Assert.True(large(i).Checked And medium(i).Checked And small(i).Checked, key.ToString())
                Next
            Next

            ' The last key of the loop, 5, left E checked, so Enter adds E.
            form.Press(Keys.Enter)
            Assert.Equal({"E"}, Items(form.ListGradesL))

            ' While a title box has focus, letters, Enter and Escape must leave the checked grade
            ' and the list unchanged.
            form.TxtTitleL.Focus()
            form.Press(Keys.A)
            form.Press(Keys.Enter)
            form.Press(Keys.Escape)
            Assert.True(form.RdbLE.Checked)
            Assert.Equal({"E"}, Items(form.ListGradesL))

            ' With a button focused, Escape clears the grades and puts the large panel back on C.
            form.BtnAddGradeL.Focus()
            form.Press(Keys.Escape)
            Assert.Empty(form.ListGradesL.Items)
            Assert.True(form.RdbLC.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub ResetClearsTheGradesButKeepsTheLayout()
        Using form = Opened()
            ' Switches to the medium layout first, so the checks after the reset can show that it
            ' keeps that layout.
            form.BtnLM.PerformClick()
            Add(form, Keys.E, Keys.D)
            form.BtnResetM.PerformClick()

            For Each list In {form.ListGradesL, form.ListGradesM, form.ListGradesS}
                Assert.Empty(list.Items)
            Next
            For Each counter In {form.TxtIncrementL, form.TxtIncrementM, form.TxtIncrementS}
                Assert.Equal("0", counter.Text)
            Next
            Assert.True(form.RdbLC.Checked And form.RdbMC.Checked And form.RdbSC.Checked)
            ' With no grades, the marker must sit at the middle, where an average of 2 maps.
            AssertMarker(form.PnlAvgM, form.LinAvgM, 2)
            Assert.True(form.PnlMed.Visible)
            Assert.Equal(520, form.Width)

            ' A single A after the reset must give an average of 4, so the E and D added earlier
            ' no longer count.
            Add(form, Keys.A)
            AssertMarker(form.PnlAvgM, form.LinAvgM, 4)
        End Using
    End Sub

    <Fact>
    Public Sub TitleIsMirroredAndItsPlaceholderFollowsIt()
        Using form = Opened()
            form.TxtTitleL.Text = "Maths"
            Assert.Equal("Maths", form.TxtTitleM.Text)
            Assert.Equal("Maths", form.TxtTitleS.Text)
            Assert.False(form.LblPlaceholderL.Visible)

            form.TxtTitleL.Text = ""
            Assert.Equal("", form.TxtTitleM.Text)
            Assert.True(form.LblPlaceholderL.Visible)

            ' OnMouseClick is protected on Control, so reflection raises the click on the
            ' placeholder label, which must move focus to the title box.
            GetType(Control).GetMethod("OnMouseClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
                .Invoke(form.LblPlaceholderL, {New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0)})
            Assert.Same(form.TxtTitleL, form.ActiveControl)
        End Using
    End Sub

    <Fact>
    Public Sub LayoutButtonsShowTheirPanelSizeTheWindowAndMirrorItsTitle()
        Using form = Opened()
            ' Each button must show one panel, hide the other two and set an exact window size.
            Dim layouts = {
                New With {.Button = form.BtnLS, .Panel = form.PnlSmall, .Title = form.TxtTitleS, .Width = 330, .Height = 330},
                New With {.Button = form.BtnSM, .Panel = form.PnlMed, .Title = form.TxtTitleM, .Width = 520, .Height = 450},
                New With {.Button = form.BtnML, .Panel = form.PnlLarge, .Title = form.TxtTitleL, .Width = 750, .Height = 600}}
            For Each choice In layouts
                choice.Button.PerformClick()
                For Each panel In {form.PnlSmall, form.PnlMed, form.PnlLarge}
                    Assert.Equal(panel Is choice.Panel, panel.Visible)
                Next
                Assert.Equal(choice.Width, form.Width)
                Assert.Equal(choice.Height, form.Height)

                ' Typing into the shown panel's title must reach the titles of the other two
                ' panels.
                choice.Title.Text = choice.Panel.Name
                For Each title In {form.TxtTitleS, form.TxtTitleM, form.TxtTitleL}
                    Assert.Equal(choice.Panel.Name, title.Text)
                Next
            Next
        End Using
    End Sub

    <Fact>
    Public Sub EachLetterHasItsValueAndOnlyAllEGetsTheEndOfTheBar()
        Dim values = {Keys.A, Keys.B, Keys.C, Keys.D}
        ' A to D alone give 4 to 1, so the marker moves a quarter of the bar per letter.
        For i = 0 To 3
            Using form = Opened()
                Add(form, values(i))
                AssertMarker(form.PnlAvgL, form.LinAvgL, 4 - i)
            End Using
        Next

        Using form = Opened()
            Add(form, Keys.E, Keys.E)
            ' By the formula, an all-E average of 0 would put the marker at the bar's full width,
            ' but it is expected exactly 5 pixels short of it.
            Assert.Equal(form.PnlAvgL.Width - 5, form.LinAvgL.Left)
            Add(form, Keys.D)
            ' E, E, D averages (0 + 0 + 1) / 3 = 1/3, which follows the formula again, so the end
            ' position holds only while every grade is E.
            AssertMarker(form.PnlAvgL, form.LinAvgL, 1D / 3)
        End Using
    End Sub
End Class
