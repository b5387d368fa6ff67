' Shifts all sixteen points of one of two ignition angle maps up or down by a fixed step of 0.1,
' with one button for each map and direction. Each of the four handlers first calls
' TakeShownValues with its map's group box. It then rewrites each point's Text from that point's
' current Value, plus or minus 0.1. The handlers share no state beyond the form's controls, and
' each point is computed independently of the others.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Steps each Map2 point down by 0.1. ButtonPlusIgn2_Click mirrors it, so a change to the step
    ''' size or point count must be made in all four handlers to keep them symmetric.
    ''' </summary>
    Private Sub ButtonMinusIgn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMinusIgn2.Click
        ' TakeShownValues runs before any Value is read, so every point below starts from whatever
        ' that call leaves behind. Moving the call lower would let the earlier points be computed
        ' without it.
        TakeShownValues(GroupBox_IgnMap2)
        ' The subtraction is done in Double, where 0.3 - 0.1 is 0.19999999999999998 rather than
        ' 0.2. The assignment to Text then converts that Double to a string.
        IgnAnglePoint1Map2.Text = Convert.ToDouble(IgnAnglePoint1Map2.Value) - 0.1
        IgnAnglePoint2Map2.Text = Convert.ToDouble(IgnAnglePoint2Map2.Value) - 0.1
        IgnAnglePoint3Map2.Text = Convert.ToDouble(IgnAnglePoint3Map2.Value) - 0.1
        IgnAnglePoint4Map2.Text = Convert.ToDouble(IgnAnglePoint4Map2.Value) - 0.1
        IgnAnglePoint5Map2.Text = Convert.ToDouble(IgnAnglePoint5Map2.Value) - 0.1
        IgnAnglePoint6Map2.Text = Convert.ToDouble(IgnAnglePoint6Map2.Value) - 0.1
        IgnAnglePoint7Map2.Text = Convert.ToDouble(IgnAnglePoint7Map2.Value) - 0.1
        IgnAnglePoint8Map2.Text = Convert.ToDouble(IgnAnglePoint8Map2.Value) - 0.1
        IgnAnglePoint9Map2.Text = Convert.ToDouble(IgnAnglePoint9Map2.Value) - 0.1
        IgnAnglePoint10Map2.Text = Convert.ToDouble(IgnAnglePoint10Map2.Value) - 0.1
        IgnAnglePoint11Map2.Text = Convert.ToDouble(IgnAnglePoint11Map2.Value) - 0.1
        IgnAnglePoint12Map2.Text = Convert.ToDouble(IgnAnglePoint12Map2.Value) - 0.1
        IgnAnglePoint13Map2.Text = Convert.ToDouble(IgnAnglePoint13Map2.Value) - 0.1
        IgnAnglePoint14Map2.Text = Convert.ToDouble(IgnAnglePoint14Map2.Value) - 0.1
        IgnAnglePoint15Map2.Text = Convert.ToDouble(IgnAnglePoint15Map2.Value) - 0.1
        ' This code applies no range check, so repeated clicks keep subtracting 0.1 from every
        ' point without any lower bound.
        IgnAnglePoint16Map2.Text = Convert.ToDouble(IgnAnglePoint16Map2.Value) - 0.1
    End Sub

    ''' <summary>
    ''' Same as ButtonMinusIgn2_Click but for Map1. The group box passed must match the controls
    ''' edited, or the call is given the other map's group box.
    ''' </summary>
    Private Sub ButtonMinusIgn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMinusIgn1.Click
        TakeShownValues(GroupBox_IgnMap1)
        IgnAnglePoint1Map1.Text = Convert.ToDouble(IgnAnglePoint1Map1.Value) - 0.1
        IgnAnglePoint2Map1.Text = Convert.ToDouble(IgnAnglePoint2Map1.Value) - 0.1
        IgnAnglePoint3Map1.Text = Convert.ToDouble(IgnAnglePoint3Map1.Value) - 0.1
        IgnAnglePoint4Map1.Text = Convert.ToDouble(IgnAnglePoint4Map1.Value) - 0.1
        IgnAnglePoint5Map1.Text = Convert.ToDouble(IgnAnglePoint5Map1.Value) - 0.1
        IgnAnglePoint6Map1.Text = Convert.ToDouble(IgnAnglePoint6Map1.Value) - 0.1
        IgnAnglePoint7Map1.Text = Convert.ToDouble(IgnAnglePoint7Map1.Value) - 0.1
        IgnAnglePoint8Map1.Text = Convert.ToDouble(IgnAnglePoint8Map1.Value) - 0.1
        IgnAnglePoint9Map1.Text = Convert.ToDouble(IgnAnglePoint9Map1.Value) - 0.1
        IgnAnglePoint10Map1.Text = Convert.ToDouble(IgnAnglePoint10Map1.Value) - 0.1
        IgnAnglePoint11Map1.Text = Convert.ToDouble(IgnAnglePoint11Map1.Value) - 0.1
        IgnAnglePoint12Map1.Text = Convert.ToDouble(IgnAnglePoint12Map1.Value) - 0.1
        IgnAnglePoint13Map1.Text = Convert.ToDouble(IgnAnglePoint13Map1.Value) - 0.1
        IgnAnglePoint14Map1.Text = Convert.ToDouble(IgnAnglePoint14Map1.Value) - 0.1
        IgnAnglePoint15Map1.Text = Convert.ToDouble(IgnAnglePoint15Map1.Value) - 0.1
        IgnAnglePoint16Map1.Text = Convert.ToDouble(IgnAnglePoint16Map1.Value) - 0.1
    End Sub

    ''' <summary>
    ''' Raises every Map1 point by 0.1. Pressing plus and then minus returns a point to its start
    ''' only up to Double rounding, since each step goes through Double and then text.
    ''' </summary>
    Private Sub ButtonPlusIgn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPlusIgn1.Click
        TakeShownValues(GroupBox_IgnMap1)
        ' For example, a Value of 0.2 becomes 0.2 + 0.1, which in Double is 0.30000000000000004,
        ' before the assignment turns it into the Text string.
        IgnAnglePoint1Map1.Text = Convert.ToDouble(IgnAnglePoint1Map1.Value) + 0.1
        IgnAnglePoint2Map1.Text = Convert.ToDouble(IgnAnglePoint2Map1.Value) + 0.1
        IgnAnglePoint3Map1.Text = Convert.ToDouble(IgnAnglePoint3Map1.Value) + 0.1
        IgnAnglePoint4Map1.Text = Convert.ToDouble(IgnAnglePoint4Map1.Value) + 0.1
        IgnAnglePoint5Map1.Text = Convert.ToDouble(IgnAnglePoint5Map1.Value) + 0.1
        IgnAnglePoint6Map1.Text = Convert.ToDouble(IgnAnglePoint6Map1.Value) + 0.1
        IgnAnglePoint7Map1.Text = Convert.ToDouble(IgnAnglePoint7Map1.Value) + 0.1
        IgnAnglePoint8Map1.Text = Convert.ToDouble(IgnAnglePoint8Map1.Value) + 0.1
        IgnAnglePoint9Map1.Text = Convert.ToDouble(IgnAnglePoint9Map1.Value) + 0.1
        IgnAnglePoint10Map1.Text = Convert.ToDouble(IgnAnglePoint10Map1.Value) + 0.1
        IgnAnglePoint11Map1.Text = Convert.ToDouble(IgnAnglePoint11Map1.Value) + 0.1
        IgnAnglePoint12Map1.Text = Convert.ToDouble(IgnAnglePoint12Map1.Value) + 0.1
        IgnAnglePoint13Map1.Text = Convert.ToDouble(IgnAnglePoint13Map1.Value) + 0.1
        IgnAnglePoint14Map1.Text = Convert.ToDouble(IgnAnglePoint14Map1.Value) + 0.1
        IgnAnglePoint15Map1.Text = Convert.ToDouble(IgnAnglePoint15Map1.Value) + 0.1
        IgnAnglePoint16Map1.Text = Convert.ToDouble(IgnAnglePoint16Map1.Value) + 0.1
    End Sub

    ''' <summary>
    ''' Map2 counterpart of ButtonPlusIgn1_Click, which also calls TakeShownValues on its own group
    ''' box before reading any point.
    ''' </summary>
    Private Sub ButtonPlusIgn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPlusIgn2.Click
        TakeShownValues(GroupBox_IgnMap2)
        IgnAnglePoint1Map2.Text = Convert.ToDouble(IgnAnglePoint1Map2.Value) + 0.1
        IgnAnglePoint2Map2.Text = Convert.ToDouble(IgnAnglePoint2Map2.Value) + 0.1
        IgnAnglePoint3Map2.Text = Convert.ToDouble(IgnAnglePoint3Map2.Value) + 0.1
        IgnAnglePoint4Map2.Text = Convert.ToDouble(IgnAnglePoint4Map2.Value) + 0.1
        IgnAnglePoint5Map2.Text = Convert.ToDouble(IgnAnglePoint5Map2.Value) + 0.1
        IgnAnglePoint6Map2.Text = Convert.ToDouble(IgnAnglePoint6Map2.Value) + 0.1
        IgnAnglePoint7Map2.Text = Convert.ToDouble(IgnAnglePoint7Map2.Value) + 0.1
        IgnAnglePoint8Map2.Text = Convert.ToDouble(IgnAnglePoint8Map2.Value) + 0.1
        IgnAnglePoint9Map2.Text = Convert.ToDouble(IgnAnglePoint9Map2.Value) + 0.1
        IgnAnglePoint10Map2.Text = Convert.ToDouble(IgnAnglePoint10Map2.Value) + 0.1
        IgnAnglePoint11Map2.Text = Convert.ToDouble(IgnAnglePoint11Map2.Value) + 0.1
        IgnAnglePoint12Map2.Text = Convert.ToDouble(IgnAnglePoint12Map2.Value) + 0.1
        IgnAnglePoint13Map2.Text = Convert.ToDouble(IgnAnglePoint13Map2.Value) + 0.1
        IgnAnglePoint14Map2.Text = Convert.ToDouble(IgnAnglePoint14Map2.Value) + 0.1
        IgnAnglePoint15Map2.Text = Convert.ToDouble(IgnAnglePoint15Map2.Value) + 0.1
        IgnAnglePoint16Map2.Text = Convert.ToDouble(IgnAnglePoint16Map2.Value) + 0.1
    End Sub
End Class
