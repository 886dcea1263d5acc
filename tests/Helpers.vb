Imports System.Reflection

' Two threads creating forms at once crash Mono's Windows Forms.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Helpers

    ''' <summary>Raises a control's own event through its protected On… method.</summary>
    Sub Raise(ByVal target As Control, ByVal onMethod As String, ByVal e As EventArgs)
        ' The protected method is looked up on Control and invoked, which dispatches to the
        ' control's own override. This fires its handlers without a visible window or real mouse
        ' input.
        GetType(Control).GetMethod(onMethod, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {e})
    End Sub

    Sub ClickOn(ByVal target As Control)
        Raise(target, "OnClick", EventArgs.Empty)
    End Sub

    Sub MouseDownAt(ByVal target As Control, ByVal x As Integer, ByVal y As Integer)
        ' This is a left-button single press with no wheel delta, at client coordinates, which the
        ' fill tests treat as picture coordinates.
        Raise(target, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, x, y, 0))
    End Sub

    ''' <summary>A white 40×30 picture with a closed black square outline from (10,10) to (20,20).</summary>
    Function Outlined() As Bitmap
        Dim picture As New Bitmap(40, 30)
        For x As Integer = 0 To 39
            For y As Integer = 0 To 29
                ' AndAlso binds tighter than OrElse, so a pixel is on the outline if it lies on a
                ' vertical side or on a horizontal side. For example, (10,15) is on the outline
                ' and (15,15) is not.
                Dim onOutline As Boolean = (x = 10 OrElse x = 20) AndAlso y >= 10 AndAlso y <= 20 _
                    OrElse (y = 10 OrElse y = 20) AndAlso x >= 10 AndAlso x <= 20
                picture.SetPixel(x, y, If(onOutline, Color.Black, Color.White))
            Next
        Next
        Return picture
    End Function

    Function ArgbAt(ByVal box As PictureBox, ByVal x As Integer, ByVal y As Integer) As Integer
        Return CType(box.Image, Bitmap).GetPixel(x, y).ToArgb()
    End Function

    Function Pixels(ByVal image As Image) As Integer()
        Dim picture As Bitmap = CType(image, Bitmap)
        ' A VB array bound is the last index, so a 2×2 picture gets indexes 0 to 3.
        Dim all(picture.Width * picture.Height - 1) As Integer
        For i As Integer = 0 To all.Length - 1
            ' Index i maps to x = i Mod width and y = i \ width. For a 2×2 picture, i = 2 gives
            ' (0,1).
            all(i) = picture.GetPixel(i Mod picture.Width, i \ picture.Width).ToArgb()
        Next
        Return all
    End Function
End Module
