''' <summary>
''' Turns numbers typed into a Windows Forms window into derived values shown in other text boxes.
''' Every input box is limited to digits and backspace. One box feeds seven depth read-outs through
''' fixed divisors. Sixteen count boxes, five bead tiers and eleven gem tiers, each write a weighted
''' power into a matching output box. The same handler then recomputes the combined totals, gdepth
''' and GemTdValue from the text those boxes currently hold. The output boxes' text and the beads
''' field are the only state, so each handler must write its own output box before it sums the
''' totals.
''' </summary>
Public Class GeomancyCalculator
    ''' <summary>
    ''' Unweighted sum of the five bead counts, recomputed from the input boxes by every bead and
    ''' gem handler before it is squared. Val returns a Double and this assignment converts it to
    ''' Long.
    ''' </summary>
    Dim beads As Long

    ''' <summary>
    ''' Character codes 48 to 57 are the digits '0' to '9'. Any other key is swallowed by setting
    ''' Handled, so it never reaches the box. Input typed this way is always a non-negative whole
    ''' number or empty.
    ''' </summary>
    Private Sub dodge_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dodge.KeyPress
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then e.Handled = True
        ' The range test just above also marks backspace (code 8) as handled. This check must stay
        ' after it to let backspace through again.
        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub
    ''' <summary>
    ''' Same digit-and-backspace filter as dodge_KeyPress, applied to the first of the five bead
    ''' count boxes. The TextChanged handlers below apply the weights, so these boxes hold plain
    ''' counts.
    ''' </summary>
    Private Sub biplain_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles biplain.KeyPress
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then e.Handled = True
        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub
    Private Sub bimarb_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles bimarb.KeyPress
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then e.Handled = True
        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub
    Private Sub bishiny_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles bishiny.KeyPress
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then e.Handled = True
        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub
    Private Sub bitrans_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles bitrans.KeyPress
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then e.Handled = True
        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub
    Private Sub biglim_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles biglim.KeyPress
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then e.Handled = True
        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub
    ''' <summary>
    ''' The eleven gem count boxes use the identical filter, so their Val results are always zero or
    ''' a positive whole number.
    ''' </summary>
    Private Sub giplain_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles giplain.KeyPress
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then e.Handled = True
        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub
    Private Sub gimarb_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles gimarb.KeyPress
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then e.Handled = True
        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub
    Private Sub gishiny_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles gishiny.KeyPress
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then e.Handled = True
        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub
    Private Sub gitrans_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles gitrans.KeyPress
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then e.Handled = True
        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub
    Private Sub giglim_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles giglim.KeyPress
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then e.Handled = True
        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub
    Private Sub gifiery_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles gifiery.KeyPress
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then e.Handled = True
        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub
    Private Sub GemExceptional_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GemExceptional.KeyPress
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then e.Handled = True
        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub
    Private Sub giglo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles giglo.KeyPress
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then e.Handled = True
        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub
    Private Sub giroy_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles giroy.KeyPress
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then e.Handled = True
        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub
    Private Sub gifant_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles gifant.KeyPress
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then e.Handled = True
        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub
    Private Sub giult_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles giult.KeyPress
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then e.Handled = True
        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' Maps one number onto seven depths with the formula Int((dgl + 10) / divisor - 1). The
    ''' divisors run 0.6, 0.8, 0.9, 1, 1.1, 1.2, 1.3, so for the same input each later read-out is
    ''' no larger than the one before. Any result under 23 is shown as 0.
    ''' </summary>
    Private Sub dodge_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dodge.TextChanged
        Dim spi, cre, tig, gol, vis, wer, ske As Double
        Dim dgl As Integer
        ' An empty box gives Val 0, so dgl is 0. A digit string beyond Integer range makes this
        ' conversion throw OverflowException.
        dgl = Val(dodge.Text)
        ' Worked example with dgl = 20: gol = 30 / 0.6 - 1 = 49, vis = 36.5 shown as 36, tig about
        ' 32.33 shown as 32, cre = 29, ske about 26.27 shown as 26, wer = 24, and spi about 22.08,
        ' which falls under 23 and is shown as 0.
        gol = ((dgl + 10) / 0.6) - 1
        goldepth.Text = Int(gol)
        ' The cutoff tests the unrounded value, so 22.9 shows 0 and 23.0 shows 23. With an empty
        ' box gol is about 15.67, so all seven read-outs show 0.
        If gol < 23 Then goldepth.Text = 0
        vis = ((dgl + 10) / 0.8) - 1
        visdepth.Text = Int(vis)
        If vis < 23 Then visdepth.Text = 0
        tig = ((dgl + 10) / 0.9) - 1
        tigdepth.Text = Int(tig)
        If tig < 23 Then tigdepth.Text = 0
        cre = ((dgl + 10) / 1) - 1
        creepdepth.Text = Int(cre)
        If cre < 23 Then creepdepth.Text = 0
        ske = ((dgl + 10) / 1.1) - 1
        skeldepth.Text = Int(ske)
        If ske < 23 Then skeldepth.Text = 0
        wer = ((dgl + 10) / 1.2) - 1
        wwdepth.Text = Int(wer)
        If wer < 23 Then wwdepth.Text = 0
        ' Spidepth, with the largest divisor, is the last read-out to pass the cutoff. With dgl =
        ' 21, spi is about 22.85 and shows 0. With dgl = 22, spi is about 23.6 and shows 23.
        spi = ((dgl + 10) / 1.3) - 1
        spidepth.Text = Int(spi)
        If spi < 23 Then spidepth.Text = 0
    End Sub

    ''' <summary>
    ''' Emptying dodge raises its TextChanged, which already computes all seven depths as 0 from
    ''' Val("") = 0. The explicit zeros that follow give the same result.
    ''' </summary>
    Private Sub clear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles clear.Click
        dodge.Text = ""
        goldepth.Text = 0
        visdepth.Text = 0
        tigdepth.Text = 0
        creepdepth.Text = 0
        skeldepth.Text = 0
        wwdepth.Text = 0
        spidepth.Text = 0
    End Sub

    ''' <summary>
    ''' Plain beads carry weight 1. The handler writes its output box first, then re-adds all five
    ''' bead outputs. It reads TotalGemPower as last stored by a gem handler rather than recomputing
    ''' it.
    ''' </summary>
    Private Sub biplain_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles biplain.TextChanged
        ' Str puts a leading space before non-negative numbers. Val skips leading spaces, so
        ' reading these boxes back still works.
        boplain.Text = Str(Val(biplain.Text))
        ' Sums the weighted bead outputs. Example: 2 marbled (4) plus 1 shiny (3) gives
        ' TotalBeadPower 7.
        TotalBeadPower.Text = Str(Val(boplain.Text) + Val(bomarb.Text) + Val(boshiny.Text) + Val(botrans.Text) + Val(boglim.Text))
        ' gdepth = (TotalBeadPower + 1) * (TotalGemPower + 1) + 20. With TotalBeadPower 7 and one
        ' glim gem (TotalGemPower 5), that is 8 * 6 + 20 = 68. With both totals at 0 it is 21.
        gdepth.Text = Str((((Val(TotalBeadPower.Text) + 1) * (Val(TotalGemPower.Text) + 1)) + 20))
        ' Uses the raw counts, not the weighted outputs, so the 2 marbled and 1 shiny from the
        ' example give beads = 3.
        beads = (Val(biplain.Text) + Val(bimarb.Text) + Val(bishiny.Text) + Val(bitrans.Text) + Val(biglim.Text))
        ' GemTdValue = beads squared * (TotalGemPower + 1) * 1.5. For beads = 3 and TotalGemPower
        ' = 5 that is 9 * 6 * 1.5 = 81.
        GemTdValue.Text = Str((beads * beads) * (Val(TotalGemPower.Text) + 1) * 1.5)
    End Sub

    ''' <summary>
    ''' Marbled beads carry weight 2. The rest of the update matches biplain_TextChanged.
    ''' </summary>
    Private Sub bimarb_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bimarb.TextChanged
        bomarb.Text = Str(Val(bimarb.Text) * 2)
        TotalBeadPower.Text = Str(Val(boplain.Text) + Val(bomarb.Text) + Val(boshiny.Text) + Val(botrans.Text) + Val(boglim.Text))
        gdepth.Text = Str((((Val(TotalBeadPower.Text) + 1) * (Val(TotalGemPower.Text) + 1)) + 20))
        beads = (Val(biplain.Text) + Val(bimarb.Text) + Val(bishiny.Text) + Val(bitrans.Text) + Val(biglim.Text))
        GemTdValue.Text = Str((beads * beads) * (Val(TotalGemPower.Text) + 1) * 1.5)
    End Sub

    ''' <summary>
    ''' Shiny beads carry weight 3.
    ''' </summary>
    Private Sub bishiny_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bishiny.TextChanged
        boshiny.Text = Str(Val(bishiny.Text) * 3)
        TotalBeadPower.Text = Str(Val(boplain.Text) + Val(bomarb.Text) + Val(boshiny.Text) + Val(botrans.Text) + Val(boglim.Text))
        gdepth.Text = Str((((Val(TotalBeadPower.Text) + 1) * (Val(TotalGemPower.Text) + 1)) + 20))
        beads = (Val(biplain.Text) + Val(bimarb.Text) + Val(bishiny.Text) + Val(bitrans.Text) + Val(biglim.Text))
        GemTdValue.Text = Str((beads * beads) * (Val(TotalGemPower.Text) + 1) * 1.5)
    End Sub

    ''' <summary>
    ''' Transparent-tier beads carry weight 4.
    ''' </summary>
    Private Sub bitrans_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bitrans.TextChanged
        botrans.Text = Str(Val(bitrans.Text) * 4)
        TotalBeadPower.Text = Str(Val(boplain.Text) + Val(bomarb.Text) + Val(boshiny.Text) + Val(botrans.Text) + Val(boglim.Text))
        gdepth.Text = Str((((Val(TotalBeadPower.Text) + 1) * (Val(TotalGemPower.Text) + 1)) + 20))
        beads = (Val(biplain.Text) + Val(bimarb.Text) + Val(bishiny.Text) + Val(bitrans.Text) + Val(biglim.Text))
        GemTdValue.Text = Str((beads * beads) * (Val(TotalGemPower.Text) + 1) * 1.5)
    End Sub

    ''' <summary>
    ''' The fifth bead tier carries weight 5, the highest bead weight.
    ''' </summary>
    Private Sub biglim_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles biglim.TextChanged
        boglim.Text = Str(Val(biglim.Text) * 5)
        TotalBeadPower.Text = Str(Val(boplain.Text) + Val(bomarb.Text) + Val(boshiny.Text) + Val(botrans.Text) + Val(boglim.Text))
        gdepth.Text = Str((((Val(TotalBeadPower.Text) + 1) * (Val(TotalGemPower.Text) + 1)) + 20))
        beads = (Val(biplain.Text) + Val(bimarb.Text) + Val(bishiny.Text) + Val(bitrans.Text) + Val(biglim.Text))
        GemTdValue.Text = Str((beads * beads) * (Val(TotalGemPower.Text) + 1) * 1.5)
    End Sub

    ''' <summary>
    ''' Gem tier weights climb from 1 here to 11 for giult. Each gem handler rebuilds TotalGemPower
    ''' from all eleven output boxes, and reads TotalBeadPower as last stored by a bead handler.
    ''' </summary>
    Private Sub giplain_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles giplain.TextChanged
        goplain.Text = Str(Val(giplain.Text))
        ' Sums the eleven weighted gem outputs. One glim (5) plus one fiery (6) gives
        ' TotalGemPower 11.
        TotalGemPower.Text = Str((Val(goplain.Text) + Val(gomarb.Text) + Val(goshiny.Text) + Val(gotrans.Text) + Val(goglim.Text) + Val(gofiery.Text) + Val(GemExceptionalPower.Text) + Val(goglo.Text) + Val(goroy.Text) + Val(gofant.Text) + Val(goult.Text)))
        gdepth.Text = Str((((Val(TotalBeadPower.Text) + 1) * (Val(TotalGemPower.Text) + 1)) + 20))
        beads = (Val(biplain.Text) + Val(bimarb.Text) + Val(bishiny.Text) + Val(bitrans.Text) + Val(biglim.Text))
        GemTdValue.Text = Str((beads * beads) * (Val(TotalGemPower.Text) + 1) * 1.5)
    End Sub

    ''' <summary>
    ''' Marbled gems carry weight 2.
    ''' </summary>
    Private Sub gimarb_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles gimarb.TextChanged
        gomarb.Text = Str(Val(gimarb.Text) * 2)
        TotalGemPower.Text = Str((Val(goplain.Text) + Val(gomarb.Text) + Val(goshiny.Text) + Val(gotrans.Text) + Val(goglim.Text) + Val(gofiery.Text) + Val(GemExceptionalPower.Text) + Val(goglo.Text) + Val(goroy.Text) + Val(gofant.Text) + Val(goult.Text)))
        gdepth.Text = Str((((Val(TotalBeadPower.Text) + 1) * (Val(TotalGemPower.Text) + 1)) + 20))
        beads = (Val(biplain.Text) + Val(bimarb.Text) + Val(bishiny.Text) + Val(bitrans.Text) + Val(biglim.Text))
        GemTdValue.Text = Str((beads * beads) * (Val(TotalGemPower.Text) + 1) * 1.5)
    End Sub

    Private Sub gishiny_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles gishiny.TextChanged
        goshiny.Text = Str(Val(gishiny.Text) * 3)
        TotalGemPower.Text = Str((Val(goplain.Text) + Val(gomarb.Text) + Val(goshiny.Text) + Val(gotrans.Text) + Val(goglim.Text) + Val(gofiery.Text) + Val(GemExceptionalPower.Text) + Val(goglo.Text) + Val(goroy.Text) + Val(gofant.Text) + Val(goult.Text)))
        gdepth.Text = Str((((Val(TotalBeadPower.Text) + 1) * (Val(TotalGemPower.Text) + 1)) + 20))
        beads = (Val(biplain.Text) + Val(bimarb.Text) + Val(bishiny.Text) + Val(bitrans.Text) + Val(biglim.Text))
        GemTdValue.Text = Str((beads * beads) * (Val(TotalGemPower.Text) + 1) * 1.5)
    End Sub

    Private Sub gitrans_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles gitrans.TextChanged
        gotrans.Text = Str(Val(gitrans.Text) * 4)
        TotalGemPower.Text = Str((Val(goplain.Text) + Val(gomarb.Text) + Val(goshiny.Text) + Val(gotrans.Text) + Val(goglim.Text) + Val(gofiery.Text) + Val(GemExceptionalPower.Text) + Val(goglo.Text) + Val(goroy.Text) + Val(gofant.Text) + Val(goult.Text)))
        gdepth.Text = Str((((Val(TotalBeadPower.Text) + 1) * (Val(TotalGemPower.Text) + 1)) + 20))
        beads = (Val(biplain.Text) + Val(bimarb.Text) + Val(bishiny.Text) + Val(bitrans.Text) + Val(biglim.Text))
        GemTdValue.Text = Str((beads * beads) * (Val(TotalGemPower.Text) + 1) * 1.5)
    End Sub

    Private Sub giglim_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles giglim.TextChanged
        goglim.Text = Str(Val(giglim.Text) * 5)
        TotalGemPower.Text = Str((Val(goplain.Text) + Val(gomarb.Text) + Val(goshiny.Text) + Val(gotrans.Text) + Val(goglim.Text) + Val(gofiery.Text) + Val(GemExceptionalPower.Text) + Val(goglo.Text) + Val(goroy.Text) + Val(gofant.Text) + Val(goult.Text)))
        gdepth.Text = Str((((Val(TotalBeadPower.Text) + 1) * (Val(TotalGemPower.Text) + 1)) + 20))
        beads = (Val(biplain.Text) + Val(bimarb.Text) + Val(bishiny.Text) + Val(bitrans.Text) + Val(biglim.Text))
        GemTdValue.Text = Str((beads * beads) * (Val(TotalGemPower.Text) + 1) * 1.5)
    End Sub

    ''' <summary>
    ''' Fiery gems carry weight 6.
    ''' </summary>
    Private Sub gifiery_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles gifiery.TextChanged
        gofiery.Text = Str(Val(gifiery.Text) * 6)
        TotalGemPower.Text = Str((Val(goplain.Text) + Val(gomarb.Text) + Val(goshiny.Text) + Val(gotrans.Text) + Val(goglim.Text) + Val(gofiery.Text) + Val(GemExceptionalPower.Text) + Val(goglo.Text) + Val(goroy.Text) + Val(gofant.Text) + Val(goult.Text)))
        gdepth.Text = Str((((Val(TotalBeadPower.Text) + 1) * (Val(TotalGemPower.Text) + 1)) + 20))
        beads = (Val(biplain.Text) + Val(bimarb.Text) + Val(bishiny.Text) + Val(bitrans.Text) + Val(biglim.Text))
        GemTdValue.Text = Str((beads * beads) * (Val(TotalGemPower.Text) + 1) * 1.5)
    End Sub

    ''' <summary>
    ''' This tier carries weight 7 and writes to GemExceptionalPower, which takes part in the sum
    ''' like the go-prefixed boxes.
    ''' </summary>
    Private Sub GemExceptional_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GemExceptional.TextChanged
        GemExceptionalPower.Text = Str(Val(GemExceptional.Text) * 7)
        TotalGemPower.Text = Str((Val(goplain.Text) + Val(gomarb.Text) + Val(goshiny.Text) + Val(gotrans.Text) + Val(goglim.Text) + Val(gofiery.Text) + Val(GemExceptionalPower.Text) + Val(goglo.Text) + Val(goroy.Text) + Val(gofant.Text) + Val(goult.Text)))
        gdepth.Text = Str((((Val(TotalBeadPower.Text) + 1) * (Val(TotalGemPower.Text) + 1)) + 20))
        beads = (Val(biplain.Text) + Val(bimarb.Text) + Val(bishiny.Text) + Val(bitrans.Text) + Val(biglim.Text))
        GemTdValue.Text = Str((beads * beads) * (Val(TotalGemPower.Text) + 1) * 1.5)
    End Sub

    ''' <summary>
    ''' Weight 8.
    ''' </summary>
    Private Sub giglo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles giglo.TextChanged
        goglo.Text = Str(Val(giglo.Text) * 8)
        TotalGemPower.Text = Str((Val(goplain.Text) + Val(gomarb.Text) + Val(goshiny.Text) + Val(gotrans.Text) + Val(goglim.Text) + Val(gofiery.Text) + Val(GemExceptionalPower.Text) + Val(goglo.Text) + Val(goroy.Text) + Val(gofant.Text) + Val(goult.Text)))
        gdepth.Text = Str((((Val(TotalBeadPower.Text) + 1) * (Val(TotalGemPower.Text) + 1)) + 20))
        beads = (Val(biplain.Text) + Val(bimarb.Text) + Val(bishiny.Text) + Val(bitrans.Text) + Val(biglim.Text))
        GemTdValue.Text = Str((beads * beads) * (Val(TotalGemPower.Text) + 1) * 1.5)
    End Sub

    ''' <summary>
    ''' Weight 9.
    ''' </summary>
    Private Sub giroy_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles giroy.TextChanged
        goroy.Text = Str(Val(giroy.Text) * 9)
        TotalGemPower.Text = Str((Val(goplain.Text) + Val(gomarb.Text) + Val(goshiny.Text) + Val(gotrans.Text) + Val(goglim.Text) + Val(gofiery.Text) + Val(GemExceptionalPower.Text) + Val(goglo.Text) + Val(goroy.Text) + Val(gofant.Text) + Val(goult.Text)))
        gdepth.Text = Str((((Val(TotalBeadPower.Text) + 1) * (Val(TotalGemPower.Text) + 1)) + 20))
        beads = (Val(biplain.Text) + Val(bimarb.Text) + Val(bishiny.Text) + Val(bitrans.Text) + Val(biglim.Text))
        GemTdValue.Text = Str((beads * beads) * (Val(TotalGemPower.Text) + 1) * 1.5)
    End Sub

    ''' <summary>
    ''' Weight 10.
    ''' </summary>
    Private Sub gifant_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles gifant.TextChanged
        gofant.Text = Str(Val(gifant.Text) * 10)
        TotalGemPower.Text = Str((Val(goplain.Text) + Val(gomarb.Text) + Val(goshiny.Text) + Val(gotrans.Text) + Val(goglim.Text) + Val(gofiery.Text) + Val(GemExceptionalPower.Text) + Val(goglo.Text) + Val(goroy.Text) + Val(gofant.Text) + Val(goult.Text)))
        gdepth.Text = Str((((Val(TotalBeadPower.Text) + 1) * (Val(TotalGemPower.Text) + 1)) + 20))
        beads = (Val(biplain.Text) + Val(bimarb.Text) + Val(bishiny.Text) + Val(bitrans.Text) + Val(biglim.Text))
        GemTdValue.Text = Str((beads * beads) * (Val(TotalGemPower.Text) + 1) * 1.5)
    End Sub

    ''' <summary>
    ''' Weight 11, the highest. One count here adds 11 to TotalGemPower.
    ''' </summary>
    Private Sub giult_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles giult.TextChanged
        goult.Text = Str(Val(giult.Text) * 11)
        TotalGemPower.Text = Str((Val(goplain.Text) + Val(gomarb.Text) + Val(goshiny.Text) + Val(gotrans.Text) + Val(goglim.Text) + Val(gofiery.Text) + Val(GemExceptionalPower.Text) + Val(goglo.Text) + Val(goroy.Text) + Val(gofant.Text) + Val(goult.Text)))
        gdepth.Text = Str((((Val(TotalBeadPower.Text) + 1) * (Val(TotalGemPower.Text) + 1)) + 20))
        beads = (Val(biplain.Text) + Val(bimarb.Text) + Val(bishiny.Text) + Val(bitrans.Text) + Val(biglim.Text))
        GemTdValue.Text = Str((beads * beads) * (Val(TotalGemPower.Text) + 1) * 1.5)
    End Sub

    ''' <summary>
    ''' Each input box whose text actually changes raises its TextChanged, which zeroes its output
    ''' box and recomputes the totals. Once all are cleared, both totals read 0 and the handlers
    ''' have left gdepth at 21.
    ''' </summary>
    Private Sub ClearValuesLabel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClearValuesLabel.Click
        biplain.Text = ""
        bimarb.Text = ""
        bishiny.Text = ""
        bitrans.Text = ""
        biglim.Text = ""
        giplain.Text = ""
        gimarb.Text = ""
        gishiny.Text = ""
        gitrans.Text = ""
        giglim.Text = ""
        gifiery.Text = ""
        GemExceptional.Text = ""
        giglo.Text = ""
        giroy.Text = ""
        gifant.Text = ""
        giult.Text = ""
        ' Overwrites the 21 computed by the cascading handlers, so gdepth shows 0 after clearing.
        ' GemTdValue would already be 0, since beads is 0.
        gdepth.Text = 0
        GemTdValue.Text = 0
    End Sub
End Class
