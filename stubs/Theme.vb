' Stand-in for the theme library that Form1's designer uses, which can't be had: plain Windows
' Forms controls with only the members Form1 sets. Theme fills its borderless form and draws its
' Text as the window's title, by which the window can be dragged; Group draws its Text as a header
' over what it holds; Bouton is a plain button. Customization, the library's colour data, and the
' remaining look settings are only kept.

Public Class Theme
    Inherits ContainerControl

    Private grip As Point?

    Public Property BorderStyle As FormBorderStyle
    Public Property Customization As String
    Public Property Image As Image
    Public Property Movable As Boolean
    Public Property NoRounding As Boolean
    Public Property Sizable As Boolean
    Public Property SmartBounds As Boolean
    Public Property StartPosition As FormStartPosition
    Public Property TransparencyKey As Color
    Public Property Transparent As Boolean

    Private ReadOnly Property Header As Rectangle
        Get
            Return New Rectangle(0, 0, Width, Font.Height + 12)
        End Get
    End Property

    Protected Overrides Sub OnParentChanged(e As EventArgs)
        MyBase.OnParentChanged(e)
        Dim form = TryCast(Parent, Form)
        If form IsNot Nothing Then
            form.FormBorderStyle = BorderStyle
            form.StartPosition = StartPosition
            form.TransparencyKey = TransparencyKey
        End If
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)
        TextRenderer.DrawText(e.Graphics, Text, Font, Header, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
    End Sub

    Protected Overrides Sub OnTextChanged(e As EventArgs)
        MyBase.OnTextChanged(e)
        Invalidate()
    End Sub

    Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
        MyBase.OnMouseDown(e)
        If Movable AndAlso TypeOf Parent Is Form AndAlso Header.Contains(e.Location) Then grip = e.Location
    End Sub

    Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
        MyBase.OnMouseMove(e)
        If grip.HasValue Then Parent.Location += New Size(e.X - grip.Value.X, e.Y - grip.Value.Y)
    End Sub

    Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
        MyBase.OnMouseUp(e)
        grip = Nothing
    End Sub
End Class

Public Class Group
    Inherits Theme
End Class

Public Class Bouton
    Inherits Button

    Public Property Customization As String
    Public Property NoRounding As Boolean
    Public Property Transparent As Boolean
End Class
