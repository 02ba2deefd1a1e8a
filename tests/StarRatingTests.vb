Imports Intel.GSTag.WinControls.StarRating

''' <summary>The star rating control: hover previews, a click sets the value, a click on the value clears it.</summary>
Public Class StarRatingTests

    <Fact>
    Public Sub HoverPreviewsClickSetsAndClickOnValueClears()
        Dim control As New StarRatingControl
        Dim stars As Star() = control.Controls.Cast(Of Star)().ToArray
        Dim off As Object = Member(control, "_offImage")
        ' How many stars show an "on" image.
        Dim lit = Function() stars.Count(Function(s) s.Image IsNot off)
        Dim raise = Sub(n As Integer, name As String) CallPrivate(stars(n - 1), name, EventArgs.Empty)

        raise(3, "OnMouseEnter")
        Assert.Equal(3, lit())
        raise(3, "OnClick")
        raise(3, "OnMouseLeave")
        Assert.Equal(3, control.CurrentStarValue)
        raise(1, "OnMouseEnter")
        Assert.Equal(1, lit())
        raise(1, "OnMouseLeave")
        Assert.Equal(3, lit())

        raise(3, "OnClick")
        raise(3, "OnMouseLeave")
        Assert.Equal(0, control.CurrentStarValue)
        Assert.Equal(0, lit())

        ' A value above the star count lights every star, also after fewer stars are set.
        control.CurrentStarValue = 5
        control.StarCount = 3
        stars = control.Controls.Cast(Of Star)().ToArray
        Assert.Equal(3, lit())
        control.CurrentStarValue = 4
        Assert.Equal(3, lit())
        control.Dispose()
    End Sub

End Class
