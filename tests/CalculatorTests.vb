''' <summary>
''' Keys the calculator as a user does. The evaluator reads the shown form's mode labels, so each
''' test shows the calculator and its eXit button closes it afterwards.
''' </summary>
Public Class CalculatorTests
    Implements IDisposable

    ''' <summary>
    ''' All tests drive the one shared default instance, so the constructor only shows it again and
    ''' Dispose hides it again.
    ''' </summary>
    Private ReadOnly c As Calculator = Calculator.DefInstance

    Public Sub New()
        c.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The visibility check skips the click when a test has already closed the calculator.
        If c.Visible Then c.ccdone.PerformClick()
    End Sub

    ''' <summary>
    ''' Items are late-bound Objects, so any control with PerformClick can be keyed in order; the
    ''' readout text after the last click is the result.
    ''' </summary>
    Private Function Keys(ParamArray items() As Object) As String
        For Each item In items
            item.PerformClick()
        Next
        Return c.richtxt_readout.Text
    End Function

    <Fact>
    Public Sub Keys_and_equals_evaluate_arithmetic()
        Assert.Equal("14", Keys(c._Number_2, c._Operator_1, c._Number_3, c._Operator_2, c._Number_4, c._Operator_4))
    End Sub

    <Fact>
    Public Sub Sin_in_degree_mode()
        ' Each press of mo moves the angle mode on: the first shows the radian label and the
        ' second the degree label, so the sine below runs in degrees.
        Keys(c.mo)
        Assert.True(c.lrad.Visible)
        Keys(c.mo)
        Assert.True(c.ldeg.Visible)
        ' sin 30 degrees is 0.5; the readout is parsed and compared to 12 decimals rather than as
        ' text.
        Assert.Equal(0.5, CDbl(Keys(c.ccsin, c._Number_3, c._Number_0, c._Operator_6, c._Operator_4)), 12)
    End Sub

    <Fact>
    Public Sub Avogadro_constant()
        Assert.Equal("6.0221367*10^+23", Keys(c.cav, c._Operator_4))
        Assert.Equal("Avogadros Number", c.nlabel.Text)
    End Sub

    <Fact>
    Public Sub Memory_stored_and_used_again()
        Keys(c._Number_7, c.mnumem1, c.Cancel)
        ' Recalling the stored 7 on both sides of _Operator_2 gives 49, so the memory outlives
        ' Cancel.
        Assert.Equal("49", Keys(c.mnurmem1, c._Operator_2, c.mnurmem1, c._Operator_4))
    End Sub

    <Fact>
    Public Sub X_item_Rydberg_and_neutron_mass_give_their_values()
        ' 6, then mnux, then 7 gives 42, so the X item multiplies.
        Assert.Equal("42", Keys(c._Number_6, c.mnux, c._Number_7, c._Operator_4))
        Assert.Equal("10973731.534", Keys(c.Cancel, c.rybergcon, c._Operator_4))
        Assert.Equal("1.6749286*10^-27", Keys(c.Cancel, c.mve, c._Operator_4))
    End Sub

    <Fact>
    Public Sub Hype_kept_after_C_and_inverse_cosine_in_degrees()
        ' Hyperbolic mode set before Cancel still applies: cos 1 gives 1.54308063481524, the
        ' hyperbolic cosine of 1.
        Assert.Equal("1.54308063481524", Keys(c.hy, c.Cancel, c.cccos, c._Number_1, c._Operator_6, c._Operator_4))
        ' Pressing hy again leaves hyperbolic mode, and inverse cosine of 0.5 must give 60.
        Assert.Equal(60, CDbl(Keys(c.Cancel, c.hy, c.cmd_inv_trig, c.cccos, c._Number_0, c.Decimal_Renamed, c._Number_5, c._Operator_6, c._Operator_4)), 10)
    End Sub
End Class
