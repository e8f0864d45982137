' Drives the real MainForm as a user does: the form is shown so that Load runs, and keys reach the boxes
' through the same OnKeyDown/OnKeyPress calls that raise the events its Handles clauses take.
Public Class MainFormTests
    ''' <summary>
    ''' Carriage return, the KeyChar an Enter key press carries, which ends an entry in the boxes.
    ''' </summary>
    Private Shared ReadOnly Enter As Char = ChrW(13)

    ''' <summary>
    ''' Searches the form's whole control tree by name and takes the first hit. A missing name
    ''' leaves an empty array, and indexing it throws and fails the test.
    ''' </summary>
    Private Shared Function Find(ByVal form As Form, ByVal name As String) As Control
        Return form.Controls.Find(name, True)(0)
    End Function

    ''' <summary>
    ''' Calls Control's protected OnXxx method by reflection, so the control raises its event and
    ''' every handler wired by Handles runs as it would for a real key. An exception in a handler
    ''' reaches the test wrapped in a TargetInvocationException.
    ''' </summary>
    Private Shared Sub Raise(ByVal target As Control, ByVal handler As String, ByVal args As EventArgs)
        GetType(Control).GetMethod(handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, New Object() {args})
    End Sub

    ' A user's entry: the first key goes down (KeyDown), the text is typed, then Enter (KeyPress).
    Private Shared Sub TypeAndEnter(ByVal form As Form, ByVal box As String, ByVal text As String)
        Dim target As Control = Find(form, box)
        ' The key goes down before the text is set because the first key after a result clears the
        ' box, which would wipe text set earlier.
        Raise(target, "OnKeyDown", New KeyEventArgs(Keys.D1))
        target.Text = text
        Raise(target, "OnKeyPress", New KeyPressEventArgs(Enter))
    End Sub

    Private Shared Sub AssertBoxes(ByVal form As Form, ByVal dia As String, ByVal velocity As String, ByVal friction As String, ByVal drop As String)
        ' Whole arrays are compared so that a failure shows all four boxes at once, in the order
        ' diameter, velocity, friction, pressure drop.
        Assert.Equal(New String() {dia, velocity, friction, drop}, New String() {Find(form, "TxtDia").Text, Find(form, "TxtVelocity").Text, Find(form, "TxtFriction").Text, Find(form, "TxtPreDrop").Text})
    End Sub

    ' Checks the first and last filled rows, and that every row after the last is blank.
    Private Shared Sub AssertTable(ByVal form As Form, ByVal rows As Integer, ByVal first() As String, ByVal last() As String)
        ' Row i is read from the labels Lbl i, LblR i and LblF i. Across the tests these hold the
        ' size, the long side over the short, and the size times 25: 6 x 32 gives 32/6 = 5.3 and
        ' 150 x 800.
        Dim row = Function(i As Integer) New String() {Find(form, "Lbl" & i).Text, Find(form, "LblR" & i).Text, Find(form, "LblF" & i).Text}
        ' The colon puts both asserts under the If, so a count of 0 skips them and callers may
        ' pass Nothing.
        If rows > 0 Then Assert.Equal(first, row(1)) : Assert.Equal(last, row(rows))
        ' With 12 rows the loop is empty, and with 0 rows it checks that all twelve rows are
        ' blank.
        For i As Integer = rows + 1 To 12
            Assert.Equal(New String() {"", "", ""}, row(i))
        Next
    End Sub

    <Fact>
    Public Sub OpeningSizesByFrictionAndScalesToTheScreen()
        Using form As New JalroTra.MainForm
            form.Show()
            Assert.Equal(New String() {"1000", "100"}, New String() {Find(form, "TxtFlowRate").Text, Find(form, "TxtDuctLen").Text})
            AssertBoxes(form, "13.88", "952", "0.1", "0.1")
            AssertTable(form, 8, {"13 x 13", "1", "325 x 325"}, {"6 x 32", "5.3", "150 x 800"})
            Dim fontFactor As Single = ResizeFormsTests.Factors()(2)
            ' The default font is expected to be scaled by the same font factor the resize tests
            ' work out, compared to three decimals.
            Assert.Equal(11.25 * fontFactor, Find(form, "TxtFlowRate").Font.Size, 3)
        End Using
    End Sub

    <Fact>
    Public Sub FlowRateOrFrictionRateSizesByFriction()
        Using form As New JalroTra.MainForm
            form.Show()
            ' Above 20 the depth steps by 2 and widths are even; 15 rows are found and 12 are shown.
            TypeAndEnter(form, "TxtFlowRate", "40000")
            ' The expected values hold velocity as flow rate over the round duct's area with the
            ' diameter in inches: 40000 / (π·(56.36/12)²/4) ≈ 2308.
            AssertBoxes(form, "56.36", "2308", "0.1", "0.1")
            AssertTable(form, 12, {"50 x 54", "1.1", "1250 x 1350"}, {"28 x 106", "3.8", "700 x 2650"})
            ' A ratio of exactly 6 is kept.
            TypeAndEnter(form, "TxtFlowRate", "1000")
            TypeAndEnter(form, "TxtFriction", "0.2")
            ' At the default duct length of 100, the pressure drop equals the friction rate.
            AssertBoxes(form, "12.16", "1239", "0.2", "0.2")
            AssertTable(form, 7, {"11 x 11", "1", "275 x 275"}, {"5 x 30", "6", "125 x 750"})
        End Using
    End Sub

    <Fact>
    Public Sub VelocitySizesTheDuct()
        Using form As New JalroTra.MainForm
            form.Show()
            TypeAndEnter(form, "TxtVelocity", "1500")
            AssertBoxes(form, "11.06", "1500", "0.3329", "0.3329")
            AssertTable(form, 6, {"10 x 10", "1", "250 x 250"}, {"5 x 24", "4.8", "125 x 600"})
        End Using
    End Sub

    <Fact>
    Public Sub DiameterSizesTheDuct()
        Using form As New JalroTra.MainForm
            form.Show()
            TypeAndEnter(form, "TxtDia", "12")
            ' Here 1000 / (π·(12/12)²/4) ≈ 1273, so the velocity follows from the typed diameter.
            AssertBoxes(form, "12", "1273", "0.2164", "0.2164")
            AssertTable(form, 7, {"11 x 11", "1", "275 x 275"}, {"5 x 28", "5.6", "125 x 700"})
        End Using
    End Sub

    <Fact>
    Public Sub DuctLengthRecomputesOnlyThePressureDrop()
        Using form As New JalroTra.MainForm
            form.Show()
            TypeAndEnter(form, "TxtDuctLen", "200")
            ' Doubling the length about doubles the drop, while diameter, velocity, friction and
            ' the table stay as at opening.
            AssertBoxes(form, "13.88", "952", "0.1", "0.2016")
            AssertTable(form, 8, {"13 x 13", "1", "325 x 325"}, {"6 x 32", "5.3", "150 x 800"})
        End Using
    End Sub

    <Fact>
    Public Sub FirstKeyAfterAResultClearsAndEmptyOrZeroEntryComputesNothing()
        Using form As New JalroTra.MainForm
            form.Show()
            TypeAndEnter(form, "TxtVelocity", "1500")
            Dim friction As Control = Find(form, "TxtFriction")
            ' The first key after the velocity result empties the box and blanks every table row
            ' at once.
            Raise(friction, "OnKeyDown", New KeyEventArgs(Keys.D1))
            Assert.Equal("", friction.Text)
            AssertTable(form, 0, Nothing, Nothing)
            ' Later keys in the same entry leave the text alone.
            friction.Text = "1"
            Raise(friction, "OnKeyDown", New KeyEventArgs(Keys.D5))
            Assert.Equal("1", friction.Text)

            ' Neither an empty entry nor a non-number computes anything. The other boxes keep the
            ' velocity result, the typed text stays, and the table stays blank.
            friction.Text = ""
            Raise(friction, "OnKeyPress", New KeyPressEventArgs(Enter))
            friction.Text = "abc"
            Raise(friction, "OnKeyPress", New KeyPressEventArgs(Enter))
            AssertBoxes(form, "11.06", "1500", "abc", "0.3329")
            AssertTable(form, 0, Nothing, Nothing)
        End Using
    End Sub

    <Fact>
    Public Sub UpAndDownMoveBetweenTheBoxes()
        Using form As New JalroTra.MainForm
            form.Show()
            form.ActiveControl = Find(form, "TxtDia")
            ' The key is raised on the form, not on a box, so the form's own KeyDown handler moves
            ' the focus.
            Raise(form, "OnKeyDown", New KeyEventArgs(Keys.Down))
            Assert.Same(Find(form, "TxtVelocity"), form.ActiveControl)
            Raise(form, "OnKeyDown", New KeyEventArgs(Keys.Up))
            ' Two Ups from TxtVelocity end on TxtFlowRate.
            Raise(form, "OnKeyDown", New KeyEventArgs(Keys.Up))
            Assert.Same(Find(form, "TxtFlowRate"), form.ActiveControl)
        End Using
    End Sub
End Class
