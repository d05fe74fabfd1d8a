''' <summary>
''' Collects letter grades A to E from one of three copies of the same layout (large, medium and
''' small), of which only one panel is visible at a time and formsize records which. Each add reads
''' the checked radio button on the visible panel, appends the letter to a shared list and rebuilds
''' all three list boxes from it. It then averages the grades on a 0 to 4 scale and moves a marker
''' line on each panel to that average. FindAverage must run before convertBack, FindRemainder and
''' FindLineLocation, since they read GradeAvgNum, percentage or highGrade. Keyboard shortcuts pick
''' a grade, add it or reset, but only while no title box has focus, and the title typed in the
''' visible box is mirrored into the other two.
''' </summary>
Public Class FrmAddGrade
    ''' <summary>
    ''' Letters in the order added; it is cleared only in the Load handler, so first load, Escape
    ''' and the reset buttons all empty it.
    ''' </summary>
    Dim AryGradeAlp As New ArrayList() 'Here for the whole form not just inside one object
    Dim AlptoNum As Integer 'Convert letter grades to numbers
    Dim GradeAvgNum As Decimal
    Dim selectedgrade As String 'The grade that the user has selected currently
    Dim incrementer As Integer = 0 'How many grades have been added
    Dim sum As Integer 'The sum
    Dim amt As Integer ' The amount of grades
    Dim highGrade As String 'higher grade
    Dim lowGrade As String 'lower grade
    ''' <summary>
    ''' The average divided by 4, from 0 for all E to 1 for all A; FindLineLocation scales the panel
    ''' widths by it.
    ''' </summary>
    Dim percentage As Decimal
    Dim total As Integer
    Dim roundedDown As Integer
    Dim remainder As Decimal
    ''' <summary>
    ''' lineY stays 0 in every method here, so only the X positions move the marker lines.
    ''' </summary>
    Dim lineY As Decimal
    Dim lineXL As Decimal
    Dim lineXM As Decimal
    Dim lineXS As Decimal

    ''' <summary>
    ''' True while a title box has focus; it blocks the key shortcuts so typed letters go into the
    ''' title instead.
    ''' </summary>
    Dim TitleEntered As Boolean

    ''' <summary>
    ''' Lets the reset path reuse the Load handler without snapping the form back to the large size.
    ''' </summary>
    Dim firstload As Boolean = True
    ''' <summary>
    ''' 1 is small, 2 medium and 3 large; it picks which panel's radio buttons and title box are
    ''' read.
    ''' </summary>
    Dim formsize As Integer

    Private Sub FrmAddGrade_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If firstload = True Then
            formsize = 3
            Me.Width = 750
            Me.Height = 600
            PnlSmall.Visible = False
            PnlMed.Visible = False
        End If
        firstload = False
        resetall()
        ' Clearing the shared list here is what makes Escape and the reset buttons start a fresh
        ' set of grades.
        AryGradeAlp.Clear()
    End Sub

    Private Sub resetall()
        TxtIncrementL.Text = "0" ' \ The Increments \
        TxtIncrementM.Text = "0"
        TxtIncrementS.Text = "0"

        ListGradesL.Items.Clear()
        ListGradesM.Items.Clear()
        ListGradesS.Items.Clear()
        TxtTitleL.Clear()
        TxtTitleM.Clear()
        TxtTitleS.Clear()

        ' Centres each marker line on its panel, the same spot an average of 2 (C) would give: a
        ' width of 400 minus 400 × 0.5 is 200.
        lineY = 0
        lineXL = PnlAvgL.Width / 2
        LinAvgL.Location = New Drawing.Point(CInt(lineXL), CInt(lineY))
        lineXM = PnlAvgM.Width / 2
        LinAvgM.Location = New Drawing.Point(CInt(lineXM), CInt(lineY))
        lineXS = PnlAvgS.Width / 2
        LinAvgS.Location = New Drawing.Point(CInt(lineXS), CInt(lineY))


        AlptoNum = 0
        GradeAvgNum = 0
        selectedgrade = ""
        incrementer = 0
        sum = 0
        amt = 0
        highGrade = ""
        lowGrade = ""
        percentage = 0
        roundedDown = 0
        remainder = 0

        ' C is checked on all three panels, so an add with no other choice counts as C.
        RdbSC.Checked = True
        RdbMC.Checked = True
        RdbLC.Checked = True
    End Sub

    Private Sub FrmAddGrade_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Shortcuts set the same grade on all three panels, so the choice survives a size change.
        If Not TitleEntered Then
            If e.KeyCode = Keys.A Then
                RdbLA.Checked = True
                RdbMA.Checked = True
                RdbSA.Checked = True
            ElseIf e.KeyCode = Keys.B Then
                RdbLB.Checked = True
                RdbMB.Checked = True
                RdbSB.Checked = True
            ElseIf e.KeyCode = Keys.C Then
                RdbLC.Checked = True
                RdbMC.Checked = True
                RdbSC.Checked = True
            ElseIf e.KeyCode = Keys.D Then
                RdbLD.Checked = True
                RdbMD.Checked = True
                RdbSD.Checked = True
            ElseIf e.KeyCode = Keys.E Then
                RdbLE.Checked = True
                RdbME.Checked = True
                RdbSE.Checked = True
            ElseIf e.KeyCode = Keys.D1 Then
                RdbLA.Checked = True
                RdbMA.Checked = True
                RdbSA.Checked = True
            ElseIf e.KeyCode = Keys.D2 Then
                RdbLB.Checked = True
                RdbMB.Checked = True
                RdbSB.Checked = True
            ElseIf e.KeyCode = Keys.D3 Then
                RdbLC.Checked = True
                RdbMC.Checked = True
                RdbSC.Checked = True
            ElseIf e.KeyCode = Keys.D4 Then
                RdbLD.Checked = True
                RdbMD.Checked = True
                RdbSD.Checked = True
            ElseIf e.KeyCode = Keys.D5 Then
                RdbLE.Checked = True
                RdbME.Checked = True
                RdbSE.Checked = True
            ElseIf e.KeyCode = Keys.Escape Then
                ' With firstload False this clears grades and inputs but keeps the current size.
                FrmAddGrade_Load(sender, e)
            ElseIf e.KeyCode = Keys.Enter Then
                BtnAddGrade_Click(sender, e)
            End If
        End If
    End Sub

    Private Sub BtnReset_Click(sender As Object, e As EventArgs) Handles BtnResetS.Click, BtnResetM.Click, BtnResetL.Click
        ' Resets through the Load handler, which keeps the size because firstload is already
        ' False.
        FrmAddGrade_Load(sender, e)
    End Sub

    Private Sub BtnAddGrade_Click(sender As Object, e As EventArgs) Handles BtnAddGradeS.Click, BtnAddGradeM.Click, BtnAddGradeL.Click
        ' All three lists are rebuilt from AryGradeAlp on each add, so every size shows the same
        ' grades.
        ListGradesL.Items.Clear()
        ListGradesM.Items.Clear()
        ListGradesS.Items.Clear() 'Clear the List

        FindSelectedGrade()

        AryGradeAlp.Add(selectedgrade) 'Add string to the array

        Dim grade
        For Each grade In AryGradeAlp
            ListGradesL.Items.Add(grade)
            ListGradesM.Items.Add(grade)
            ListGradesS.Items.Add(grade)
        Next

        ' FindAverage sets GradeAvgNum and percentage, which the next three calls read, so it must
        ' come first.
        FindAverage()
        convertBack()
        FindRemainder()
        FindLineLocation() 'Calculate where to put the line


        ' The counter goes up only after the add, so it matches the number of grades in
        ' AryGradeAlp.
        incrementer = incrementer + 1 'Increase the increment
        TxtIncrementL.Text = incrementer.ToString
        TxtIncrementM.Text = incrementer.ToString
        TxtIncrementS.Text = incrementer.ToString
    End Sub

    Private Sub FindSelectedGrade()
        ' Only the panel that formsize shows is read, since a mouse click checks a grade on that
        ' panel alone and a hidden panel can still hold an earlier grade.
        If formsize = 3 And RdbLA.Checked Or formsize = 2 And RdbMA.Checked Or formsize = 1 And RdbSA.Checked Then
            selectedgrade = "A"
        ElseIf formsize = 3 And RdbLB.Checked Or formsize = 2 And RdbMB.Checked Or formsize = 1 And RdbSB.Checked Then
            selectedgrade = "B"
        ElseIf formsize = 3 And RdbLD.Checked Or formsize = 2 And RdbMD.Checked Or formsize = 1 And RdbSD.Checked Then
            selectedgrade = "D"
        ElseIf formsize = 3 And RdbLE.Checked Or formsize = 2 And RdbME.Checked Or formsize = 1 And RdbSE.Checked Then
            selectedgrade = "E"
        ElseIf formsize = 3 And RdbLC.Checked Or formsize = 2 And RdbMC.Checked Or formsize = 1 And RdbSC.Checked Then
            selectedgrade = "C"
        End If
    End Sub

    ''' <summary>
    ''' Puts the 0 to 4 value of one letter in AlptoNum, where FindAverage reads it right after the
    ''' call; for any other value it shows a message and AlptoNum keeps the previous grade's number.
    ''' </summary>
    Private Sub Convert(ByRef Grade As Object)
        If Grade = "A" Then
            AlptoNum = 4
        ElseIf Grade = "B" Then
            AlptoNum = 3
        ElseIf Grade = "C" Then
            AlptoNum = 2
        ElseIf Grade = "D" Then
            AlptoNum = 1
        ElseIf Grade = "E" Then
            AlptoNum = 0
        Else
            MessageBox.Show("errorCON")
        End If
    End Sub

    Private Sub FindAverage()
        sum = 0
        amt = AryGradeAlp.Count
        total = 0

        Dim listNums As New List(Of Integer)

        Dim Grade
        ' Example: A, B and E give 4 + 3 + 0 = 7 over 3 grades, so GradeAvgNum is about 2.33 and
        ' percentage about 0.58.
        For Each Grade In AryGradeAlp
            Convert(Grade)
            listNums.Add(AlptoNum)
        Next

        Dim num As Integer
        For Each num In listNums
            sum = sum + num
        Next
        ' amt is at least 1 here because BtnAddGrade_Click adds a grade before calling this.
        GradeAvgNum = CDec(sum / amt)
        percentage = GradeAvgNum / 4
    End Sub

    ''' <summary>
    ''' Turns the average into the grade just above and just below it: 2.33 gives highGrade B
    ''' (ceiling 3) and lowGrade C (floor 2), while a whole average such as 3 gives B for both.
    ''' </summary>
    Private Sub convertBack()
        If Math.Ceiling(GradeAvgNum) = 4 Then
            highGrade = "A"
        ElseIf Math.Ceiling(GradeAvgNum) = 3 Then
            highGrade = "B"
        ElseIf Math.Ceiling(GradeAvgNum) = 2 Then
            highGrade = "C"
        ElseIf Math.Ceiling(GradeAvgNum) = 1 Then
            highGrade = "D"
        ElseIf Math.Ceiling(GradeAvgNum) = 0 Then
            highGrade = "E"
        Else
            MessageBox.Show("errorCEI")
        End If

        If Math.Floor(GradeAvgNum) = 4 Then
            lowGrade = "A"
        ElseIf Math.Floor(GradeAvgNum) = 3 Then
            lowGrade = "B"
        ElseIf Math.Floor(GradeAvgNum) = 2 Then
            lowGrade = "C"
        ElseIf Math.Floor(GradeAvgNum) = 1 Then
            lowGrade = "D"
        ElseIf Math.Floor(GradeAvgNum) = 0 Then
            lowGrade = "E"
        Else
            MessageBox.Show("errorFLO")
        End If
    End Sub

    ''' <summary>
    ''' With an average of 2.33, roundedDown is 2 and remainder 0.33, the part of the way from the
    ''' lower grade toward the higher one.
    ''' </summary>
    Private Sub FindRemainder()
        roundedDown = CInt(Math.Floor(GradeAvgNum))
        remainder = GradeAvgNum - roundedDown
    End Sub

    ''' <summary>
    ''' Places each marker at width minus width times percentage, so the line moves left as the
    ''' average rises: a width of 400 with A and B (average 3.5, percentage 0.875) gives 400 − 350 =
    ''' 50, and all A gives 0.
    ''' </summary>
    Private Sub FindLineLocation()
        ' highGrade is E only when every grade is E, so percentage is 0 and the plain formula
        ' would put the line at the right edge; the 5 pixel shift puts it at width − 5, for
        ' example 395.
        If highGrade = "E" Then
            lineXL = PnlAvgL.Width - (PnlAvgL.Width * percentage) - 5
            LinAvgL.Location = New Drawing.Point(CInt(lineXL), CInt(lineY))
            lineXM = PnlAvgM.Width - (PnlAvgM.Width * percentage) - 5
            LinAvgM.Location = New Drawing.Point(CInt(lineXM), CInt(lineY))
            lineXS = PnlAvgS.Width - (PnlAvgS.Width * percentage) - 5
            LinAvgS.Location = New Drawing.Point(CInt(lineXS), CInt(lineY))
        Else
            lineXL = PnlAvgL.Width - (PnlAvgL.Width * percentage)
            LinAvgL.Location = New Drawing.Point(CInt(lineXL), CInt(lineY))
            lineXM = PnlAvgM.Width - (PnlAvgM.Width * percentage)
            LinAvgM.Location = New Drawing.Point(CInt(lineXM), CInt(lineY))
            lineXS = PnlAvgS.Width - (PnlAvgS.Width * percentage)
            LinAvgS.Location = New Drawing.Point(CInt(lineXS), CInt(lineY))
        End If
    End Sub 'Line counts downwards and is in base 4

    ''' <summary>
    ''' Only the box of the visible size is read as the source, and its text is copied into the
    ''' other two so switching size keeps the title; an empty source empties the others and shows
    ''' all placeholders.
    ''' </summary>
    Private Sub TxtTitle_TextChanged(sender As Object, e As EventArgs) Handles TxtTitleL.TextChanged, TxtTitleM.TextChanged, TxtTitleS.TextChanged
        If formsize = 3 Then
            If Not TxtTitleL.Text = "" Then
                LblPlaceholderL.Visible = False
                TxtTitleM.Text = TxtTitleL.Text
                TxtTitleS.Text = TxtTitleL.Text
            Else
                LblPlaceholderL.Visible = True
                LblPlaceholderM.Visible = True
                LblPlaceholderS.Visible = True
                TxtTitleM.Text = ""
                TxtTitleS.Text = ""
            End If
        ElseIf formsize = 2 Then
            If Not TxtTitleM.Text = "" Then
                LblPlaceholderM.Visible = False
                TxtTitleL.Text = TxtTitleM.Text
                TxtTitleS.Text = TxtTitleM.Text
            Else
                LblPlaceholderL.Visible = True
                LblPlaceholderM.Visible = True
                LblPlaceholderS.Visible = True
                TxtTitleL.Text = ""
                TxtTitleS.Text = ""
            End If
        ElseIf formsize = 1 Then
            If Not TxtTitleS.Text = "" Then
                LblPlaceholderS.Visible = False
                TxtTitleL.Text = TxtTitleS.Text
                TxtTitleM.Text = TxtTitleS.Text
            Else
                LblPlaceholderL.Visible = True
                LblPlaceholderM.Visible = True
                LblPlaceholderS.Visible = True
                TxtTitleL.Text = ""
                TxtTitleM.Text = ""
            End If
        End If
    End Sub

    ''' <summary>
    ''' Hides each empty box's placeholder and turns the key shortcuts off until focus leaves.
    ''' </summary>
    Private Sub TxtTitle_Enter(sender As Object, e As EventArgs) Handles TxtTitleL.Enter, TxtTitleM.Enter, TxtTitleS.Enter
        If TxtTitleL.Text = "" Then
            LblPlaceholderL.Visible = False
        End If
        If TxtTitleM.Text = "" Then
            LblPlaceholderM.Visible = False
        End If
        If TxtTitleS.Text = "" Then
            LblPlaceholderS.Visible = False
        End If
        TitleEntered = True
    End Sub

    ''' <summary>
    ''' Brings back the placeholders of empty boxes and turns the key shortcuts back on.
    ''' </summary>
    Private Sub TxtTitle_Leave(sender As Object, e As EventArgs) Handles TxtTitleL.Leave, TxtTitleM.Leave, TxtTitleS.Leave
        If TxtTitleL.Text = "" Then
            LblPlaceholderL.Visible = True
        End If
        If TxtTitleM.Text = "" Then
            LblPlaceholderM.Visible = True
        End If
        If TxtTitleS.Text = "" Then
            LblPlaceholderS.Visible = True
        End If
        TitleEntered = False
    End Sub

    ''' <summary>
    ''' Clicking the panel background moves focus to its add button, which takes it out of a title
    ''' box and so raises Leave, turning the key shortcuts back on.
    ''' </summary>
    Private Sub PnlLarge_MouseClick(sender As Object, e As MouseEventArgs) Handles PnlLarge.MouseClick
        BtnAddGradeL.Focus()
    End Sub

    Private Sub PnlMed_MouseClick(sender As Object, e As MouseEventArgs) Handles PnlMed.MouseClick
        BtnAddGradeM.Focus()
    End Sub

    Private Sub PnlSmall_MouseClick(sender As Object, e As MouseEventArgs) Handles PnlSmall.MouseClick
        BtnAddGradeS.Focus()
    End Sub

    ''' <summary>
    ''' Gives focus to the title box, which raises Enter and hides the placeholder.
    ''' </summary>
    Private Sub LblPlaceholderL_MouseClick(ByVal sender As Object, ByVal e As MouseEventArgs) Handles LblPlaceholderL.MouseClick
        TxtTitleL.Focus()
    End Sub

    Private Sub LblPlaceholderM_MouseClick(sender As Object, e As MouseEventArgs) Handles LblPlaceholderM.MouseClick
        TxtTitleM.Focus()
    End Sub

    Private Sub LblPlaceholderS_MouseClick(sender As Object, e As MouseEventArgs) Handles LblPlaceholderS.MouseClick
        TxtTitleS.Focus()
    End Sub

    ''' <summary>
    ''' Reached from the small buttons on the other two panels; formsize 1 makes FindSelectedGrade
    ''' and the title mirroring read the small panel's controls.
    ''' </summary>
    Private Sub SizeSmall(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMS.Click, BtnLS.Click
        formsize = 1
        PnlLarge.Visible = False
        PnlMed.Visible = False
        PnlSmall.Visible = True
        Me.Width = 330
        Me.Height = 330
        BtnAddGradeS.Focus()
    End Sub

    ''' <summary>
    ''' formsize 2 switches grade reading and title mirroring to the medium panel.
    ''' </summary>
    Private Sub SizeMed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSM.Click, BtnLM.Click
        formsize = 2
        PnlLarge.Visible = False
        PnlMed.Visible = True
        PnlSmall.Visible = False
        Me.Width = 520
        Me.Height = 450
        BtnAddGradeM.Focus()
    End Sub

    ''' <summary>
    ''' Restores the same size and panel that first load sets up.
    ''' </summary>
    Private Sub SizeLarge(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSL.Click, BtnML.Click
        formsize = 3
        PnlLarge.Visible = True
        PnlMed.Visible = False
        PnlSmall.Visible = False
        Me.Width = 750
        Me.Height = 600
        BtnAddGradeL.Focus()
    End Sub
End Class
