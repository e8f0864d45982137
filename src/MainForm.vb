''' <summary>
''' Sizes a round air duct from a flow rate plus one other quantity, then lists rectangular ducts
''' with a matching equivalent diameter. A key press in the flow, velocity, friction or diameter box
''' sets keyFlag to mark that box as the driving input. Enter runs CalculateDuctSize, which picks a
''' DuctCfm routine to fill the shared ductdia, velocity and friction fields, writes them back to
''' the boxes, and builds up to 12 table rows through CalculateEquivalentWidth. ductlength comes
''' from its own box and scales friction. blankBool makes the first key typed in an input box clear
''' that box and the table.
''' </summary>
Public Class MainForm
    ''' <summary>
    ''' Selects the driving input: 0 (flow rate) and 2 (friction) both solve from flow and friction,
    ''' 1 from velocity, 3 from diameter.
    ''' </summary>
    Dim keyFlag As Integer
    ''' <summary>
    ''' Becomes 1 once a key has cleared the table, so later keys don't clear it again; it returns
    ''' to 0 only when CalculateDuctSize runs to its end.
    ''' </summary>
    Dim blankBool As Integer

    ''' <summary>
    ''' Only indexes 0 to 11 are filled, by InitializeControls, which must run before any row is
    ''' written.
    ''' </summary>
    Dim Lbl(12) As Label
    Dim LblR(12) As Label
    Dim LblF(12) As Label

    ''' <summary>
    ''' Dimensions are in inches, as the 144 square-inches-per-square-foot factor in DuctCfmVelocity
    ''' shows.
    ''' </summary>
    Dim cfmval As Double
    Dim ductdia As Double
    Dim ductlength As Double
    Dim velocity As Double
    Dim friction As Double

    ''' <summary>
    ''' Candidate rectangles built by CalculateDuctSize, with width2(i) paired with depth2(i).
    ''' </summary>
    Dim width2(200) As Double
    Dim depth2(200) As Double

    Private Sub MainForm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Up and Down move focus backward and forward through the tab order, wrapping at either
        ' end.
        If e.KeyCode = Keys.Up Then
            e.Handled = True
            Me.SelectNextControl(Me.ActiveControl, False, True, True, True)
        End If

        If e.KeyCode = Keys.Down Then
            e.Handled = True
            Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
        End If
    End Sub
    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        keyFlag = 0
        blankBool = 0

        InitializeControls()

        ' With keyFlag 0 the first calculation reads flow and friction, so the velocity typed here
        ' is overwritten by the computed one.
        TxtFlowRate.Text = "1000" : TxtVelocity.Text = "948"
        CalculateDuctSize()

        ClsResizeForms.Change_Resolution(Me, True)
    End Sub

    ''' <summary>
    ''' Early exits on a zero input leave the boxes and the table untouched and blankBool still at
    ''' 1.
    ''' </summary>
    Private Sub CalculateDuctSize()
        Select Case keyFlag
            Case 0
                cfmval = Val(TxtFlowRate.Text) : friction = Val(TxtFriction.Text)
                If cfmval = 0 Or friction = 0 Then Exit Sub
                DuctCfmFriction()
            Case 1
                cfmval = Val(TxtFlowRate.Text) : velocity = Val(TxtVelocity.Text)
                If cfmval = 0 Or velocity = 0 Then Exit Sub
                DuctCfmVelocity()
            Case 2
                cfmval = Val(TxtFlowRate.Text) : friction = Val(TxtFriction.Text)
                If cfmval = 0 Or friction = 0 Then Exit Sub
                DuctCfmFriction()
            Case 3
                cfmval = Val(TxtFlowRate.Text) : ductdia = Val(TxtDia.Text)
                If cfmval = 0 Or ductdia = 0 Then Exit Sub
                DuctCfmDiameter()
        End Select

        Dim eqdia As Double
        Dim eqwid As Double
        Dim ratio As Double
        TxtDia.Text = Math.Round(ductdia, 2) : TxtVelocity.Text = Math.Round(velocity, 0)
        ' TxtPreDrop shows the same friction, which the solvers have already scaled by
        ' ductlength/100.
        TxtFriction.Text = Math.Round(friction, 4) : TxtPreDrop.Text = Math.Round(friction, 4)

        '—Find the equivalent duct width for the rounded duct diameter that does not exceed the 1.1 ratio.
        eqdia = Math.Round(ductdia, 0) : eqwid = CalculateEquivalentWidth(eqdia) : ratio = Math.Round(eqdia / eqwid, 2)
        ' Lowers the first side one inch at a time until side over partner is at most 1.1, giving
        ' a near-square start; at 1000 cfm and 948 fpm ductdia is 13.906, so the search begins at
        ' 14.
        Do While ratio > 1.1
            eqdia -= 1 : eqwid = CalculateEquivalentWidth(eqdia) : ratio = Math.Round(eqdia / eqwid, 2)
        Loop

        '—Then for each equivalent duct width, find a depth that does not exceed the 6:1 ratio and record.
        eqdia = CalculateEquivalentWidth(eqwid)
        ' The partner of the near-square side is recomputed, and row 0 holds that pair.
        width2(0) = eqdia : depth2(0) = eqwid

        Dim cntr As Integer, inc As Integer = 1, arrcnt As Integer
        cntr = 1
        ' Each pass narrows the depth by 1 inch while it is at most 20, otherwise by 2, and
        ' records the partner width; the pass that first exceeds 6 is also recorded.
        Do While ratio <= 6
            If eqwid <= 20 Then inc = 1 Else inc = 2
            eqwid -= inc
            eqdia = CalculateEquivalentWidth(eqwid) : ratio = Math.Round(eqdia / eqwid, 1)
            width2(cntr) = eqdia : depth2(cntr) = eqwid
            cntr += 1
        Loop
        ' Drops that over-ratio row and caps the count at the 12 label rows.
        arrcnt = cntr - 1 : If arrcnt > 12 Then arrcnt = 12

        For cntr = 0 To arrcnt - 1
            '—Put the following values in the table above.
            Lbl(cntr).Text = depth2(cntr).ToString & " x " & width2(cntr).ToString
            LblR(cntr).Text = (Math.Round(width2(cntr) / depth2(cntr), 1)).ToString
            ' Each inch dimension is multiplied by 25, a rounded inch-to-millimetre factor.
            LblF(cntr).Text = (depth2(cntr) * 25).ToString & " x " & (width2(cntr) * 25).ToString
        Next cntr

        '—Clear the remaining rows
        For cntr = arrcnt To 11
            Lbl(cntr).Text = "" : LblR(cntr).Text = "" : LblF(cntr).Text = ""
        Next cntr
        blankBool = 0
    End Sub

    ''' <summary>
    ''' Returns the whole-inch partner side for a side of pwidth, chosen so that
    ''' 1.3(ab)^0.625/(a+b)^0.25 matches the field ductdia to one decimal. For example, a 13 by 13
    ''' start gives about 14.2, which is above a 13.9 target, so the partner shrinks.
    ''' </summary>
    Private Function CalculateEquivalentWidth(ByVal pwidth As Double) As Double
        ' Shadows the field array of the same name.
        Dim width2 As Double
        Dim diavar As Double = Math.Round(1.3 * ((pwidth * pwidth) ^ 0.625) / ((pwidth + pwidth) ^ 0.25), 1)
        width2 = pwidth
        Dim cntr As Integer = 1, incrmnt As Double = 0.05

        Do
            ' Steps the partner side 0.05 inch for the first ten tries, then 0.025 for finer
            ' matching.
            If diavar < ductdia Then width2 += incrmnt Else width2 -= incrmnt
            ' Gives 0 when no positive partner side reaches the target.
            If width2 < 0 Then Return 0
            diavar = Math.Round(1.3 * ((pwidth * width2) ^ 0.625) / ((pwidth + width2) ^ 0.25), 1)
            If cntr >= 10 Then incrmnt = 0.025
            cntr += 1
        Loop Until diavar = Math.Round(ductdia, 1)

        ' Adding 0.01 makes 12.5 round up to 13 instead of to the even 12.
        width2 = Math.Round(width2 + 0.01, 0)
        ' Above 20 inches partners are kept even, so 21 becomes 22.
        If width2 > 20 And width2 Mod 2 <> 0 Then width2 += 1

        Return Math.Round(width2 + 0.01, 0)
    End Function

    Private Sub DuctCfmVelocity()
        ' Flow over velocity is the area in square feet; multiplying by 144/π and taking the
        ' square root gives the radius in inches. For example, 1000/948 is 1.055 square feet, or
        ' 151.9 square inches, for a diameter of 13.906.
        ductdia = Math.Round((((cfmval / velocity) * 144 / Math.PI) ^ 0.5) * 2, 3)
        ' Friction per 100 feet from the power law, scaled by ductlength/100, so a zero length
        ' gives zero.
        friction = (((cfmval) / (3.12 * (ductdia ^ 2.63))) ^ 2) * (ductlength / 100)
    End Sub
    Private Sub DuctCfmFriction()
        ' Converts friction back to a per-100-feet value, and the 0.38 power undoes the d^2.63
        ' term.
        ductdia = Math.Round((cfmval / (3.12 * ((friction / ductlength * 100) ^ 0.5))) ^ 0.38, 3)
        ' ductdia/24 is the radius in feet; 13.906 inches at 1000 cfm gives about 948.
        velocity = cfmval / (((ductdia / 24) ^ 2) * Math.PI)
    End Sub
    Private Sub DuctCfmDiameter()
        velocity = (cfmval / (((ductdia / 24) ^ 2) * Math.PI))
        friction = (((cfmval) / (3.12 * (ductdia ^ 2.63))) ^ 2) * (ductlength / 100)
    End Sub
    Private Sub BlankDuctDiaBoxes()
        For intvar As Integer = 0 To 11
            Lbl(intvar).Text = "" : LblR(intvar).Text = "" : LblF(intvar).Text = ""
        Next intvar
    End Sub

    Private Sub TxtFlowRate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtFlowRate.KeyDown
        ' Only the first key since the last full calculation clears this box and the table, so a
        ' fresh value can be typed.
        If blankBool = 0 Then
            blankBool = 1
            BlankDuctDiaBoxes() : TxtFlowRate.Text = ""
        End If
    End Sub
    Private Sub TxtFlowRate_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtFlowRate.KeyPress
        ' Any character, Enter included, makes this box the driving input for CalculateDuctSize.
        keyFlag = 0
        If e.KeyChar = ControlChars.Cr Then
            If TxtFlowRate.Text = "" Then Exit Sub
            CalculateDuctSize()
        End If
    End Sub
    Private Sub TxtFlowRate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtFlowRate.TextChanged
        ' Keeps cfmval current for the pressure-drop update in TxtDuctLen_KeyPress.
        cfmval = Val(TxtFlowRate.Text)
    End Sub

    Private Sub TxtVelocity_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtVelocity.KeyDown
        If blankBool = 0 Then
            blankBool = 1
            BlankDuctDiaBoxes() : TxtVelocity.Text = ""
        End If
    End Sub
    Private Sub TxtVelocity_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtVelocity.KeyPress
        keyFlag = 1
        If e.KeyChar = ControlChars.Cr Then
            If TxtVelocity.Text = "" Then Exit Sub
            CalculateDuctSize()
        End If
    End Sub
    Private Sub TxtVelocity_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtVelocity.TextChanged
    End Sub

    Private Sub TxtFriction_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtFriction.KeyDown
        If blankBool = 0 Then
            blankBool = 1
            BlankDuctDiaBoxes() : TxtFriction.Text = ""
        End If
    End Sub
    Private Sub TxtFriction_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtFriction.KeyPress
        keyFlag = 2
        If e.KeyChar = ControlChars.Cr Then
            If TxtFriction.Text = "" Then Exit Sub
            CalculateDuctSize()
        End If
    End Sub
    Private Sub TxtFriction_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtFriction.TextChanged
    End Sub

    Private Sub TxtDia_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtDia.KeyDown
        If blankBool = 0 Then
            blankBool = 1 : TxtDia.Text = ""
            BlankDuctDiaBoxes()
        End If
    End Sub
    Private Sub TxtDia_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtDia.KeyPress
        keyFlag = 3
        If e.KeyChar = ControlChars.Cr Then
            If TxtDia.Text = "" Then Exit Sub
            CalculateDuctSize()
        End If
    End Sub
    Private Sub TxtDia_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtDia.TextChanged
    End Sub

    Private Sub TxtDuctLen_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtDuctLen.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            ductlength = Val(TxtDuctLen.Text)
            ' Recomputes only the pressure drop from the current cfmval and ductdia; the table,
            ' velocity and friction boxes are left as they are.
            TxtPreDrop.Text = Math.Round((((cfmval) / (3.12 * (ductdia ^ 2.63))) ^ 2) * (ductlength / 100), 4)
        End If
    End Sub
    Private Sub TxtDuctLen_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtDuctLen.TextChanged
        ' The new length takes effect at the next full calculation.
        ductlength = Val(TxtDuctLen.Text)
    End Sub

    ''' <summary>
    ''' Maps the designer labels into arrays so that rows can be addressed by index.
    ''' </summary>
    Private Sub InitializeControls()
        Lbl(0) = Lbl1 : Lbl(1) = Lbl2 : Lbl(2) = Lbl3 : Lbl(3) = Lbl4 : Lbl(4) = Lbl5 : Lbl(5) = Lbl6 : Lbl(6) = Lbl7
        Lbl(7) = Lbl8 : Lbl(8) = Lbl9 : Lbl(9) = Lbl10 : Lbl(10) = Lbl11 : Lbl(11) = Lbl12
        LblR(0) = LblR1 : LblR(1) = LblR2 : LblR(2) = LblR3 : LblR(3) = LblR4 : LblR(4) = LblR5 : LblR(5) = LblR6 : LblR(6) = LblR7
        LblR(7) = LblR8 : LblR(8) = LblR9 : LblR(9) = LblR10 : LblR(10) = LblR11 : LblR(11) = LblR12
        LblF(0) = LblF1 : LblF(1) = LblF2 : LblF(2) = LblF3 : LblF(3) = LblF4 : LblF(4) = LblF5 : LblF(5) = LblF6 : LblF(6) = LblF7
        LblF(7) = LblF8 : LblF(8) = LblF9 : LblF(9) = LblF10 : LblF(10) = LblF11 : LblF(11) = LblF12
    End Sub

    ''' <summary>
    ''' End stops the application at once, without the usual form-closing events.
    ''' </summary>
    Private Sub BtnExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnExit.Click
        End
    End Sub
End Class
