' Scales a Windows Forms form and the controls nested in it by a horizontal factor, a vertical
' factor and a font factor, all kept in shared fields. The two Change_Resolution overloads derive
' the factors from the first screen's bounds against a 1024x768 layout, size and center the form,
' then call Resize_For_Resolution. Resize_For_WindowResize takes factors from its caller instead.
' Each walk scales a form's direct children, recurses through Resize_Encapsulations into panels,
' tab controls and group boxes, and scales grid column widths. Every value is multiplied in place,
' so each call compounds on the last, and caught exceptions are discarded, leaving the form partly
' scaled.
Option Explicit On

Imports System.Math

Public Class ClsResizeForms

    ''' <summary>
    ''' Horizontal factor read by every resize pass. It is shared by all forms, so the most recent
    ''' Change_Resolution or Resize_For_WindowResize call decides what any later pass uses. Until
    ''' one of them runs it is 0, which would shrink everything to zero.
    ''' </summary>
    Private Shared l_sin_OrigFactorX As Single
    ''' <summary>
    ''' Vertical counterpart, applied to Top and Height.
    ''' </summary>
    Private Shared l_sin_OrigFactorY As Single
    ''' <summary>
    ''' Font size multiplier: the mean of the two factors times 0.98 in Change_Resolution or 0.999
    ''' in Resize_For_WindowResize.
    ''' </summary>
    Private Shared l_sin_FontFactor As Single


    ''' <summary>
    ''' Scales the contents for the first screen. When b_ResizeForm is True it also scales and
    ''' centers the form's current size. On exactly 1024x768 nothing changes, not even the shared
    ''' factors.
    ''' </summary>
    Public Shared Sub Change_Resolution(ByVal def_MyForm As Form, ByVal b_ResizeForm As Boolean)
        ' Any exception ends the work silently, and the caller gets no signal that the form may
        ' already be partly resized.
        Try
            Dim b_OriginalWidth As Integer
            Dim b_OriginalHeight As Integer
            ' Only the Bounds of the array's first entry are read, so other monitors never affect
            ' the factors.
            Dim l_sin_Scrns() As Screen = System.Windows.Forms.Screen.AllScreens
            ' A mismatch in either dimension triggers scaling, so 1280x768 still scales, with a Y
            ' factor of 780/768.
            If l_sin_Scrns(0).Bounds.Height <> 768 Or l_sin_Scrns(0).Bounds.Width <> 1024 Then
                b_OriginalWidth = 1024
                b_OriginalHeight = 768
                ' Worked example for a 1280x1024 screen: 1292 and 1036, so X = 1292/1024 = 1.2617,
                ' Y = 1036/768 = 1.3490, and the font factor is (1.2617 + 1.3490)/2 × 0.98 ≈
                ' 1.2792.
                Dim ll_sin_NewWindowWidth As Integer = l_sin_Scrns(0).Bounds.Width + 12
                Dim ll_sin_NewWindowHeight As Integer = l_sin_Scrns(0).Bounds.Height + 12

                'IMPORTANTE: I adaptadores se usan para cambiar el tamaño de todos los controles. 
                l_sin_OrigFactorX = ll_sin_NewWindowWidth / b_OriginalWidth
                l_sin_OrigFactorY = ll_sin_NewWindowHeight / b_OriginalHeight
                l_sin_FontFactor = ((l_sin_OrigFactorX + l_sin_OrigFactorY) / 2) * 0.98

                If b_ResizeForm = True Then
                    ' The product is converted back to an Integer with round-half-to-even. Because
                    ' this scales the form's current size, a second call grows it again.
                    def_MyForm.Width *= ll_sin_NewWindowWidth / b_OriginalWidth
                    def_MyForm.Height *= ll_sin_NewWindowHeight / b_OriginalHeight
                    ' Centers within the same padded span used for the factors. It reads only the
                    ' screen's width, not its X offset, so the position is measured from
                    ' coordinate 0.
                    def_MyForm.Left = (l_sin_Scrns(0).Bounds.Width + 12 - def_MyForm.Width) / 2
                    def_MyForm.Top = (l_sin_Scrns(0).Bounds.Height + 12 - def_MyForm.Height) / 2
                End If

                ' Controls are scaled from their current layout after the form has its new size,
                ' so calling this twice scales them twice.
                Call Resize_For_Resolution(def_MyForm)
            End If

        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Uses the same factor setup, but sizes the form from the base b_Width x b_Height rather than
    ''' its current size, and always resizes and centers it. The form therefore gets the same size
    ''' on repeated calls, while its controls still compound.
    ''' </summary>
    Public Shared Sub Change_Resolution(ByVal def_MyForm As Form, ByVal b_Width As Integer, ByVal b_Height As Integer)
        Try
            Dim l_sin_Scrns() As Screen = Screen.AllScreens
            If l_sin_Scrns(0).Bounds.Height <> 768 Or l_sin_Scrns(0).Bounds.Width <> 1024 Then
                Dim b_OriginalWidth As Integer = 1024
                Dim b_OriginalHeight As Integer = 768
                Dim ll_sin_NewWindowWidth As Integer = l_sin_Scrns(0).Bounds.Width + 12
                Dim ll_sin_NewWindowHeight As Integer = l_sin_Scrns(0).Bounds.Height + 12

                'IMPORTANTE: I adaptadores se usan para cambiar el tamaño de todos los controles. 
                l_sin_OrigFactorX = ll_sin_NewWindowWidth / b_OriginalWidth
                l_sin_OrigFactorY = ll_sin_NewWindowHeight / b_OriginalHeight
                l_sin_FontFactor = ((l_sin_OrigFactorX + l_sin_OrigFactorY) / 2) * 0.98


                ' Example: b_Width 800 on a 1280x1024 screen gives 800 × 1.2617 = 1009.375, stored
                ' as 1009. Left is then (1292 − 1009)/2 = 141.5, which rounds to 142.
                def_MyForm.Width = b_Width * (ll_sin_NewWindowWidth / b_OriginalWidth)
                def_MyForm.Height = b_Height * (ll_sin_NewWindowHeight / b_OriginalHeight)
                def_MyForm.Left = (l_sin_Scrns(0).Bounds.Width + 12 - def_MyForm.Width) / 2
                def_MyForm.Top = (l_sin_Scrns(0).Bounds.Height + 12 - def_MyForm.Height) / 2

                Call Resize_For_Resolution(def_MyForm)

            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Recursive worker for one container. It scales each direct child by the shared factors and
    ''' descends into Panel, TabControl and GroupBox children. A TabControl's pages are TabPage,
    ''' which derives from Panel, so controls on every page are reached. Controls inside any other
    ''' container type are not visited.
    ''' </summary>
    Public Shared Sub Resize_Encapsulations(ByVal cc_Controls As Control)
        'IMPORTANTE: I adaptadores se usan para cambiar el tamaño de todos los controles. 
        Dim ct As Control = cc_Controls    'Use Form control with All ct as Control       
        Dim l_sin_i As Integer
        ' A single Try wraps the loop. An exception at any child stops the pass there: later
        ' siblings stay unscaled while earlier ones keep their new size.
        Try
            For l_sin_i = 0 To cc_Controls.Controls.Count - 1
                ' A ComboBox's height is not scaled here; the font replacement at the end of the
                ' iteration is what changes it.
                If TypeOf ct.Controls(l_sin_i) Is ComboBox Then
                    ct.Controls(l_sin_i).Left = ct.Controls(l_sin_i).Left * l_sin_OrigFactorX
                    ct.Controls(l_sin_i).Top = ct.Controls(l_sin_i).Top * l_sin_OrigFactorY
                    ct.Controls(l_sin_i).Width = ct.Controls(l_sin_i).Width * l_sin_OrigFactorX
                ElseIf TypeOf ct.Controls(l_sin_i) Is Panel Then
                    ct.Controls(l_sin_i).Left = ct.Controls(l_sin_i).Left * l_sin_OrigFactorX
                    ct.Controls(l_sin_i).Top = ct.Controls(l_sin_i).Top * l_sin_OrigFactorY
                    ct.Controls(l_sin_i).Width = ct.Controls(l_sin_i).Width * l_sin_OrigFactorX
                    ct.Controls(l_sin_i).Height = ct.Controls(l_sin_i).Height * l_sin_OrigFactorY
                    ' Recursion runs before this container's font is replaced below. Children with
                    ' an inherited font therefore read the unscaled font and get their own scaled
                    ' copy; reversing the order would scale them twice.
                    Call Resize_Encapsulations(ct.Controls(l_sin_i))
                ElseIf TypeOf ct.Controls(l_sin_i) Is TabControl Then
                    ct.Controls(l_sin_i).Left = ct.Controls(l_sin_i).Left * l_sin_OrigFactorX
                    ct.Controls(l_sin_i).Top = ct.Controls(l_sin_i).Top * l_sin_OrigFactorY
                    ct.Controls(l_sin_i).Width = ct.Controls(l_sin_i).Width * l_sin_OrigFactorX
                    ct.Controls(l_sin_i).Height = ct.Controls(l_sin_i).Height * l_sin_OrigFactorY
                    Call Resize_Encapsulations(ct.Controls(l_sin_i))
                ElseIf TypeOf ct.Controls(l_sin_i) Is DataGrid Then
                    ct.Controls(l_sin_i).Left = ct.Controls(l_sin_i).Left * l_sin_OrigFactorX
                    ct.Controls(l_sin_i).Top = ct.Controls(l_sin_i).Top * l_sin_OrigFactorY
                    ct.Controls(l_sin_i).Width = ct.Controls(l_sin_i).Width * l_sin_OrigFactorX
                    ct.Controls(l_sin_i).Height = ct.Controls(l_sin_i).Height * l_sin_OrigFactorY
                    ' Column widths use only the X factor; row heights are not touched.
                    ResizeColumnsDG(ct.Controls(l_sin_i), l_sin_OrigFactorX)
                ElseIf TypeOf ct.Controls(l_sin_i) Is DataGridView Then
                    ct.Controls(l_sin_i).Left = ct.Controls(l_sin_i).Left * l_sin_OrigFactorX
                    ct.Controls(l_sin_i).Top = ct.Controls(l_sin_i).Top * l_sin_OrigFactorY
                    ct.Controls(l_sin_i).Width = ct.Controls(l_sin_i).Width * l_sin_OrigFactorX
                    ct.Controls(l_sin_i).Height = ct.Controls(l_sin_i).Height * l_sin_OrigFactorY
                    ResizeColumnsDGV(ct.Controls(l_sin_i), l_sin_OrigFactorX)
                ElseIf TypeOf ct.Controls(l_sin_i) Is ListBox Then
                    Dim list As ListBox = ct.Controls(l_sin_i)
                    ' Turned off before Height is set, so the list keeps the exact scaled height
                    ' instead of snapping to a whole number of item rows.
                    list.IntegralHeight = False
                    list.Left = list.Left * l_sin_OrigFactorX
                    list.Top = list.Top * l_sin_OrigFactorY
                    list.Width = list.Width * l_sin_OrigFactorX
                    list.Height = list.Height * l_sin_OrigFactorY
                ElseIf TypeOf ct.Controls(l_sin_i) Is GroupBox Then
                    ct.Controls(l_sin_i).Left = ct.Controls(l_sin_i).Left * l_sin_OrigFactorX
                    ct.Controls(l_sin_i).Top = ct.Controls(l_sin_i).Top * l_sin_OrigFactorY
                    ct.Controls(l_sin_i).Width = ct.Controls(l_sin_i).Width * l_sin_OrigFactorX
                    ct.Controls(l_sin_i).Height = ct.Controls(l_sin_i).Height * l_sin_OrigFactorY
                    Call Resize_Encapsulations(ct.Controls(l_sin_i))
                Else
                    ' Labels, buttons and unlisted containers get all four bounds scaled, with no
                    ' recursion.
                    ct.Controls(l_sin_i).Left = ct.Controls(l_sin_i).Left * l_sin_OrigFactorX
                    ct.Controls(l_sin_i).Top = ct.Controls(l_sin_i).Top * l_sin_OrigFactorY
                    ct.Controls(l_sin_i).Width = ct.Controls(l_sin_i).Width * l_sin_OrigFactorX
                    ct.Controls(l_sin_i).Height = ct.Controls(l_sin_i).Height * l_sin_OrigFactorY
                End If

                ' The new Font keeps only the family name and the scaled size, so it takes the
                ' two-argument constructor's regular style and point unit. Example: 8.25 pt at
                ' factor 1.2792 becomes about 10.55 pt.
                ct.Controls(l_sin_i).Font = New Font(ct.Controls(l_sin_i).Font.Name, ct.Controls(l_sin_i).Font.Size * l_sin_FontFactor)
            Next
            ct = Nothing
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Top-level pass over the form's direct children, using the same per-type rules as
    ''' Resize_Encapsulations and calling it for nested containers. The form's own font and size are
    ''' left alone. The shared factors must already be set.
    ''' </summary>
    Public Shared Sub Resize_For_Resolution(ByVal def_MyForm As Form)
        'IMPORTANTE: I adaptadores se usan para cambiar el tamaño de todos los controles.

        Try
            Dim l_sin_i As Integer

            With def_MyForm
                'si hay un encapsulamiento, entonces estos elementos se modifican, para que siempre tengan la misma ubicacion que el resto
                For l_sin_i = 0 To .Controls.Count - 1
                    If TypeOf .Controls(l_sin_i) Is ComboBox Then
                        .Controls(l_sin_i).Left = .Controls(l_sin_i).Left * l_sin_OrigFactorX
                        .Controls(l_sin_i).Top = .Controls(l_sin_i).Top * l_sin_OrigFactorY
                        .Controls(l_sin_i).Width = .Controls(l_sin_i).Width * l_sin_OrigFactorX
                    ElseIf TypeOf .Controls(l_sin_i) Is Panel Then
                        .Controls(l_sin_i).Left = .Controls(l_sin_i).Left * l_sin_OrigFactorX
                        .Controls(l_sin_i).Top = .Controls(l_sin_i).Top * l_sin_OrigFactorY
                        .Controls(l_sin_i).Width = .Controls(l_sin_i).Width * l_sin_OrigFactorX
                        .Controls(l_sin_i).Height = .Controls(l_sin_i).Height * l_sin_OrigFactorY
                        Call Resize_Encapsulations(.Controls(l_sin_i))
                    ElseIf TypeOf .Controls(l_sin_i) Is TabControl Then
                        .Controls(l_sin_i).Left = .Controls(l_sin_i).Left * l_sin_OrigFactorX
                        .Controls(l_sin_i).Top = .Controls(l_sin_i).Top * l_sin_OrigFactorY
                        .Controls(l_sin_i).Width = .Controls(l_sin_i).Width * l_sin_OrigFactorX
                        .Controls(l_sin_i).Height = .Controls(l_sin_i).Height * l_sin_OrigFactorY
                        Call Resize_Encapsulations(.Controls(l_sin_i))
                    ElseIf TypeOf .Controls(l_sin_i) Is DataGrid Then
                        .Controls(l_sin_i).Left = .Controls(l_sin_i).Left * l_sin_OrigFactorX
                        .Controls(l_sin_i).Top = .Controls(l_sin_i).Top * l_sin_OrigFactorY
                        .Controls(l_sin_i).Width = .Controls(l_sin_i).Width * l_sin_OrigFactorX
                        .Controls(l_sin_i).Height = .Controls(l_sin_i).Height * l_sin_OrigFactorY
                        ResizeColumnsDG(.Controls(l_sin_i), l_sin_OrigFactorX)
                    ElseIf TypeOf .Controls(l_sin_i) Is DataGridView Then
                        .Controls(l_sin_i).Left = .Controls(l_sin_i).Left * l_sin_OrigFactorX
                        .Controls(l_sin_i).Top = .Controls(l_sin_i).Top * l_sin_OrigFactorY
                        .Controls(l_sin_i).Width = .Controls(l_sin_i).Width * l_sin_OrigFactorX
                        .Controls(l_sin_i).Height = .Controls(l_sin_i).Height * l_sin_OrigFactorY
                        ResizeColumnsDGV(.Controls(l_sin_i), l_sin_OrigFactorX)
                    ElseIf TypeOf .Controls(l_sin_i) Is ListBox Then
                        Dim list As ListBox = .Controls(l_sin_i)
                        list.IntegralHeight = False
                        list.Left = list.Left * l_sin_OrigFactorX
                        list.Top = list.Top * l_sin_OrigFactorY
                        list.Width = list.Width * l_sin_OrigFactorX
                        list.Height = list.Height * l_sin_OrigFactorY
                    ElseIf TypeOf .Controls(l_sin_i) Is GroupBox Then
                        .Controls(l_sin_i).Left = .Controls(l_sin_i).Left * l_sin_OrigFactorX
                        .Controls(l_sin_i).Top = .Controls(l_sin_i).Top * l_sin_OrigFactorY
                        .Controls(l_sin_i).Width = .Controls(l_sin_i).Width * l_sin_OrigFactorX
                        .Controls(l_sin_i).Height = .Controls(l_sin_i).Height * l_sin_OrigFactorY
                        Call Resize_Encapsulations(.Controls(l_sin_i))
                    Else
                        .Controls(l_sin_i).Left = .Controls(l_sin_i).Left * l_sin_OrigFactorX
                        .Controls(l_sin_i).Top = .Controls(l_sin_i).Top * l_sin_OrigFactorY
                        .Controls(l_sin_i).Width = .Controls(l_sin_i).Width * l_sin_OrigFactorX
                        .Controls(l_sin_i).Height = .Controls(l_sin_i).Height * l_sin_OrigFactorY
                    End If

                    ' Children of containers reached above already hold explicit scaled fonts, so
                    ' this change to the container's font does not reach them.
                    .Controls(l_sin_i).Font = New Font(.Controls(l_sin_i).Font.Name, .Controls(l_sin_i).Font.Size * l_sin_FontFactor)

                Next
            End With
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Only the first table style's columns are scaled. A grid with no table style has no column
    ''' styles to scale, so its columns are left alone and the pass goes on.
    ''' </summary>
    Private Shared Sub ResizeColumnsDG(ByRef ct As Control, ByVal RatioW As Single)
        If CType(ct, System.Windows.Forms.DataGrid).TableStyles.Count = 0 Then Exit Sub
        For Each d As System.Windows.Forms.DataGridColumnStyle In CType(ct, System.Windows.Forms.DataGrid).TableStyles.Item(0).GridColumnStyles
            ' Column style widths are Integers, so the result is rounded: 75 × 1.2617 = 94.6
            ' becomes 95.
            d.Width = d.Width * RatioW
        Next
    End Sub

    ''' <summary>
    ''' Scales every column in Columns, hidden ones included, by RatioW. There is no Try here, so an
    ''' exception from a width setter reaches the caller's Catch and ends the caller's loop.
    ''' </summary>
    Private Shared Sub ResizeColumnsDGV(ByRef ct As Control, ByVal RatioW As Single)
        For Each d As System.Windows.Forms.DataGridViewColumn In CType(ct, System.Windows.Forms.DataGridView).Columns
            d.Width = d.Width * RatioW
        Next
    End Sub

    ''' <summary>
    ''' Rescales all controls by factors the caller supplies, without resizing the form. Because
    ''' every value is multiplied in place, the factors must be relative to the current layout, such
    ''' as new width over old width.
    ''' </summary>
    Public Shared Sub Resize_For_WindowResize(ByVal def_MyForm As Form, ByVal l_sin_FactorX As Single, ByVal l_sin_FactorY As Single)
        'IMPORTANTE: I adaptadores se usan para cambiar el tamaño de todos los controles. 

        Try
            Dim l_sin_i As Integer

            ' Overwrites the shared factors, so a later Resize_For_Resolution or
            ' Resize_Encapsulations call uses these rather than the screen-derived ones.
            l_sin_OrigFactorX = l_sin_FactorX
            l_sin_OrigFactorY = l_sin_FactorY

            ' Example: growing the form from 800x600 to 1000x750 gives factors 1.25 and 1.25 and a
            ' font factor of 1.25 × 0.999 = 1.24875, and a control at Left 80 moves to 100.
            l_sin_FontFactor = ((l_sin_OrigFactorX + l_sin_OrigFactorY) / 2) * 0.999


            With def_MyForm
                'si hay un encapsulamiento, entonces estos elementos se modifican, para que siempre tengan la misma ubicacion que el resto
                For l_sin_i = 0 To .Controls.Count - 1
                    If TypeOf .Controls(l_sin_i) Is ComboBox Then
                        .Controls(l_sin_i).Left = .Controls(l_sin_i).Left * l_sin_OrigFactorX
                        .Controls(l_sin_i).Top = .Controls(l_sin_i).Top * l_sin_OrigFactorY
                        .Controls(l_sin_i).Width = .Controls(l_sin_i).Width * l_sin_OrigFactorX
                    ElseIf TypeOf .Controls(l_sin_i) Is Panel Then
                        .Controls(l_sin_i).Left = .Controls(l_sin_i).Left * l_sin_OrigFactorX
                        .Controls(l_sin_i).Top = .Controls(l_sin_i).Top * l_sin_OrigFactorY
                        .Controls(l_sin_i).Width = .Controls(l_sin_i).Width * l_sin_OrigFactorX
                        .Controls(l_sin_i).Height = .Controls(l_sin_i).Height * l_sin_OrigFactorY
                        Call Resize_Encapsulations(.Controls(l_sin_i))
                    ElseIf TypeOf .Controls(l_sin_i) Is TabControl Then
                        .Controls(l_sin_i).Left = .Controls(l_sin_i).Left * l_sin_OrigFactorX
                        .Controls(l_sin_i).Top = .Controls(l_sin_i).Top * l_sin_OrigFactorY
                        .Controls(l_sin_i).Width = .Controls(l_sin_i).Width * l_sin_OrigFactorX
                        .Controls(l_sin_i).Height = .Controls(l_sin_i).Height * l_sin_OrigFactorY
                        Call Resize_Encapsulations(.Controls(l_sin_i))
                    ElseIf TypeOf .Controls(l_sin_i) Is DataGrid Then
                        .Controls(l_sin_i).Left = .Controls(l_sin_i).Left * l_sin_OrigFactorX
                        .Controls(l_sin_i).Top = .Controls(l_sin_i).Top * l_sin_OrigFactorY
                        .Controls(l_sin_i).Width = .Controls(l_sin_i).Width * l_sin_OrigFactorX
                        .Controls(l_sin_i).Height = .Controls(l_sin_i).Height * l_sin_OrigFactorY
                        ResizeColumnsDG(.Controls(l_sin_i), l_sin_OrigFactorX)
                    ElseIf TypeOf .Controls(l_sin_i) Is DataGridView Then
                        .Controls(l_sin_i).Left = .Controls(l_sin_i).Left * l_sin_OrigFactorX
                        .Controls(l_sin_i).Top = .Controls(l_sin_i).Top * l_sin_OrigFactorY
                        .Controls(l_sin_i).Width = .Controls(l_sin_i).Width * l_sin_OrigFactorX
                        .Controls(l_sin_i).Height = .Controls(l_sin_i).Height * l_sin_OrigFactorY
                        ResizeColumnsDGV(.Controls(l_sin_i), l_sin_OrigFactorX)
                    ElseIf TypeOf .Controls(l_sin_i) Is ListBox Then
                        Dim list As ListBox = .Controls(l_sin_i)
                        list.IntegralHeight = False
                        list.Left = list.Left * l_sin_OrigFactorX
                        list.Top = list.Top * l_sin_OrigFactorY
                        list.Width = list.Width * l_sin_OrigFactorX
                        list.Height = list.Height * l_sin_OrigFactorY
                    ElseIf TypeOf .Controls(l_sin_i) Is GroupBox Then
                        .Controls(l_sin_i).Left = .Controls(l_sin_i).Left * l_sin_OrigFactorX
                        .Controls(l_sin_i).Top = .Controls(l_sin_i).Top * l_sin_OrigFactorY
                        .Controls(l_sin_i).Width = .Controls(l_sin_i).Width * l_sin_OrigFactorX
                        .Controls(l_sin_i).Height = .Controls(l_sin_i).Height * l_sin_OrigFactorY
                        Call Resize_Encapsulations(.Controls(l_sin_i))
                    Else
                        ' Each pass rounds to whole pixels, so a shrink followed by a matching
                        ' grow need not restore earlier values. For example, Left 5 × 0.5 = 2.5
                        ' rounds to 2, and 2 × 2 gives 4.
                        .Controls(l_sin_i).Left = .Controls(l_sin_i).Left * l_sin_OrigFactorX
                        .Controls(l_sin_i).Top = .Controls(l_sin_i).Top * l_sin_OrigFactorY
                        .Controls(l_sin_i).Width = .Controls(l_sin_i).Width * l_sin_OrigFactorX
                        .Controls(l_sin_i).Height = .Controls(l_sin_i).Height * l_sin_OrigFactorY
                    End If

                    ' With 0.999 instead of 0.98, fonts follow the mean factor more closely than
                    ' in a screen-resolution pass.
                    .Controls(l_sin_i).Font = New Font(.Controls(l_sin_i).Font.Name, .Controls(l_sin_i).Font.Size * l_sin_FontFactor)

                Next
            End With
        Catch ex As Exception
        End Try
    End Sub

End Class
