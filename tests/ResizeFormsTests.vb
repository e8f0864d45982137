' The scaling factors are shared by every form, so no two tests may run at once.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the ClsResizeForms entry points on plain forms and checks each result against factors
''' worked out here from the first screen's size, so the expected values differ from screen to
''' screen.
''' </summary>
Public Class ResizeFormsTests
    ' X, Y and font factors for this screen, worked as Change_Resolution works them.
    Friend Shared Function Factors() As Single()
        Dim screenSize As Rectangle = Screen.AllScreens(0).Bounds
        ' At 1024 x 768 the factors are exactly 1, not the 1036/1024 and 780/768 that the formula
        ' below would give.
        If screenSize.Width = 1024 And screenSize.Height = 768 Then Return New Single() {1, 1, 1}
        ' On a 1920 x 1080 screen x = 1932/1024 ≈ 1.8867 and y = 1092/768 ≈ 1.4219, so the font
        ' factor is (1.8867 + 1.4219)/2 × 0.98 ≈ 1.6212.
        Dim x As Single = (screenSize.Width + 12) / 1024
        Dim y As Single = (screenSize.Height + 12) / 768
        Return New Single() {x, y, ((x + y) / 2) * 0.98}
    End Function

    Private Shared Function Scaled(ByVal bounds As Rectangle, ByVal x As Single, ByVal y As Single) As Rectangle
        ' Each edge is scaled and rounded on its own with CInt, which rounds halves to even, so
        ' the expected rectangle is rounded edge by edge.
        Return New Rectangle(CInt(bounds.Left * x), CInt(bounds.Top * y), CInt(bounds.Width * x), CInt(bounds.Height * y))
    End Function

    <Theory>
    <InlineData(True)>
    <InlineData(False)>
    Public Sub ChangeResolutionScalesControlsAndOptionallyTheForm(ByVal resizeForm As Boolean)
        Dim f = Factors()
        Dim screenSize As Rectangle = Screen.AllScreens(0).Bounds
        Using form As New Form With {.StartPosition = FormStartPosition.Manual, .Bounds = New Rectangle(5, 7, 600, 400)}
            Dim button As New Button With {.Bounds = New Rectangle(100, 100, 200, 50)}
            ' Simple style with IntegralHeight off lets the combo hold the 80 height as set, so
            ' the check that the height is kept means something.
            Dim combo As New ComboBox With {.DropDownStyle = ComboBoxStyle.Simple, .IntegralHeight = False, .Bounds = New Rectangle(10, 10, 120, 80)}
            form.Controls.AddRange(New Control() {button, combo})
            Dim fontSize As Single = button.Font.Size

            JalroTra.ClsResizeForms.Change_Resolution(form, resizeForm)

            Assert.Equal(Scaled(New Rectangle(100, 100, 200, 50), f(0), f(1)), button.Bounds)
            Assert.Equal(fontSize * f(2), button.Font.Size, 3)
            ' A ComboBox keeps its height.
            Assert.Equal(New Rectangle(CInt(10 * f(0)), CInt(10 * f(1)), CInt(120 * f(0)), 80), combo.Bounds)
            Dim bounds As New Rectangle(5, 7, 600, 400)
            ' The form is resized only when asked and off 1024 x 768. It takes its own size times
            ' the screen ratios and is centred on the screen size plus 12. On 1920 x 1080, 600 x
            ' 400 becomes 1132 x 569 at (400, 262), where 261.5 rounds to even.
            If resizeForm And f(0) <> 1 Then
                Dim size As New Size(CInt(600 * (screenSize.Width + 12) / 1024), CInt(400 * (screenSize.Height + 12) / 768))
                bounds = New Rectangle(CInt((screenSize.Width + 12 - size.Width) / 2), CInt((screenSize.Height + 12 - size.Height) / 2), size.Width, size.Height)
            End If
            Assert.Equal(bounds, form.Bounds)
        End Using
    End Sub

    <Fact>
    Public Sub ChangeResolutionSizesTheFormFromADesignSize()
        Dim f = Factors()
        Dim screenSize As Rectangle = Screen.AllScreens(0).Bounds
        Using form As New Form With {.StartPosition = FormStartPosition.Manual, .Bounds = New Rectangle(5, 7, 300, 200)}
            ' The form's own 300 x 200 is not used here. The 800 x 600 design size is scaled
            ' instead, which on 1920 x 1080 gives 1509 x 853 at (212, 120), both halves rounding
            ' to even.
            JalroTra.ClsResizeForms.Change_Resolution(form, 800, 600)
            ' On 1024 x 768 the form is left as it was, and the colon keeps the Return under the
            ' If.
            If f(0) = 1 Then Assert.Equal(New Rectangle(5, 7, 300, 200), form.Bounds) : Return
            Dim width As Integer = CInt(800 * (screenSize.Width + 12) / 1024)
            Dim height As Integer = CInt(600 * (screenSize.Height + 12) / 768)
            Assert.Equal(New Rectangle(CInt((screenSize.Width + 12 - width) / 2), CInt((screenSize.Height + 12 - height) / 2), width, height), form.Bounds)
        End Using
    End Sub

    <Fact>
    Public Sub WindowResizeAppliesTheRatiosAndThePerTypeRulesInsideContainers()
        Using form As New Form
            Dim panel As New Panel With {.Bounds = New Rectangle(10, 10, 400, 300)}
            Dim combo As New ComboBox With {.DropDownStyle = ComboBoxStyle.Simple, .IntegralHeight = False, .Bounds = New Rectangle(10, 10, 120, 80)}
            Dim group As New GroupBox With {.Bounds = New Rectangle(150, 10, 100, 100)}
            Dim button As New Button With {.Bounds = New Rectangle(10, 20, 60, 30)}
            Dim list As New ListBox With {.Bounds = New Rectangle(10, 120, 100, 100)}
            Dim grid As New DataGridView With {.Bounds = New Rectangle(150, 120, 200, 100)}
            ' A classic DataGrid with no table style, first in the panel, must not stop the pass.
            Dim oldGrid As New DataGrid With {.Bounds = New Rectangle(260, 10, 100, 100)}
            grid.Columns.Add("A", "A")
            grid.Columns(0).Width = 100
            group.Controls.Add(button)
            panel.Controls.AddRange(New Control() {oldGrid, combo, group, list, grid})
            form.Controls.Add(panel)
            Dim fontSize As Single = button.Font.Size
            ' The list's bounds are read back after it is made rather than taken from the literal,
            ' since its IntegralHeight may have fitted the height to whole items.
            Dim listBounds As Rectangle = list.Bounds

            JalroTra.ClsResizeForms.Resize_For_WindowResize(form, 1.5, 2)

            ' With ratios of 1.5 across and 2 down, the panel's 10, 10, 400, 300 becomes 15, 20,
            ' 600, 600.
            Assert.Equal(New Rectangle(15, 20, 600, 600), panel.Bounds)
            ' The width goes from 120 × 1.5 to 180, while the height stays at 80.
            Assert.Equal(New Rectangle(15, 20, 180, 80), combo.Bounds)
            Assert.Equal(New Rectangle(390, 20, 150, 200), oldGrid.Bounds)
            ' The button sits in the group inside the panel, so the pass reaches nested controls
            ' and scales them by the same ratios.
            Assert.Equal(New Rectangle(15, 40, 90, 60), button.Bounds)
            ' IntegralHeight is turned off so that the scaled height is not snapped back to whole
            ' items.
            Assert.False(list.IntegralHeight)
            Assert.Equal(Scaled(listBounds, 1.5, 2), list.Bounds)
            ' Grid columns widen by the across ratio, so 100 × 1.5 gives 150.
            Assert.Equal(150, grid.Columns(0).Width)
            ' Each font is scaled once, by the mean ratio less 0.1 percent, even inside nested containers.
            Assert.Equal(fontSize * 1.75 * 0.999, button.Font.Size, 3)
            Assert.Equal(fontSize * 1.75 * 0.999, panel.Font.Size, 3)
        End Using
    End Sub
End Class
