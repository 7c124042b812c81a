''' <summary>
''' Works the real Form1 as a user does: ticks, picks, types, presses the buttons and reads the
''' labels back. Money is compared with FormatCurrency, so the tests hold in any culture.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly form As New ElmeRel.Form1()

    Public Sub New()
        ' Showing the form creates its controls and makes it visible, so PerformClick and the
        ' focus check behave as they would for a user.
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' xUnit builds a new instance for each test and disposes it afterwards, so every test
        ' starts with a fresh form and no ticks, picks or text left over.
        form.Dispose()
    End Sub

    Private Function Find(Of T As Control)(name As String) As T
        ' Searches nested containers too; the first match is taken, and a missing name fails the
        ' test with an exception rather than a false assertion.
        Return CType(form.Controls.Find(name, True)(0), T)
    End Function

    Private Sub Tick(ParamArray names() As String)
        For Each name In names
            Find(Of CheckBox)(name).Checked = True
        Next
    End Sub

    Private Sub Press(name As String)
        Find(Of Button)(name).PerformClick()
    End Sub

    Private Function Shown(name As String) As String
        Return Find(Of Label)(name).Text
    End Function

    <Fact>
    Public Sub Calculate_ShowsTickedPricesAndDiscountedTotal_AndBlanksUntickedOnes()
        Tick("chkMakeover", "chkManicure")
        Find(Of RadioButton)("radDiscount20").Checked = True
        ' Makeover 125 plus Manicure 35 is 160, and 20% off leaves 128.
        Press("btnCalculate")
        Assert.Equal(FormatCurrency(125), Shown("lblMakeover"))
        Assert.Equal(FormatCurrency(35), Shown("lblManicure"))
        Assert.Equal("", Shown("lblHairstyling"))
        Assert.Equal(FormatCurrency(128), Shown("lblTotalDue"))

        ' Unticking and recalculating checks that the label of a deselected service is blanked,
        ' not left stale: 35 less 20% is 28.
        Find(Of CheckBox)("chkMakeover").Checked = False
        Press("btnCalculate")
        Assert.Equal("", Shown("lblMakeover"))
        Assert.Equal(FormatCurrency(28), Shown("lblTotalDue"))
    End Sub

    <Theory>
    <InlineData("radDiscount10", 234)>
    <InlineData("radDiscountNo", 260)>
    Public Sub Calculate_AppliesTheChosenDiscountToTheSum(discount As String, total As Decimal)
        Tick("chkHairstyling", "chkPermanentmakeup")
        Find(Of RadioButton)(discount).Checked = True
        Press("btnCalculate")
        Assert.Equal(FormatCurrency(60), Shown("lblHairstyling"))
        Assert.Equal(FormatCurrency(200), Shown("lblPermanentmakeup"))
        Assert.Equal(FormatCurrency(total), Shown("lblTotalDue"))
    End Sub

    <Fact>
    Public Sub Clear_AfterATotal_EmptiesTheFormAndFocusesTheName()
        Tick("chkMakeover", "chkHairstyling", "chkManicure", "chkPermanentmakeup")
        Find(Of RadioButton)("radDiscount10").Checked = True
        Find(Of TextBox)("txtCustomerName").Text = "Ann"
        Press("btnCalculate")
        ' Focus is moved away first, so the last assertion proves that Clear itself put focus on
        ' the name box.
        Find(Of Button)("btnCalculate").Focus()
        Press("btnClear")
        For Each service In {"Makeover", "Hairstyling", "Manicure", "Permanentmakeup"}
            Assert.False(Find(Of CheckBox)("chk" & service).Checked)
            Assert.Equal("", Shown("lbl" & service))
        Next
        Assert.Equal("", Shown("lblTotalDue"))
        For Each discount In {"radDiscount10", "radDiscount20", "radDiscountNo"}
            Assert.False(Find(Of RadioButton)(discount).Checked)
        Next
        Assert.Equal("", Find(Of TextBox)("txtCustomerName").Text)
        Assert.Same(Find(Of TextBox)("txtCustomerName"), form.ActiveControl)
    End Sub

    <Fact>
    Public Sub Clear_BeforeATotal_ChangesNothing()
        Tick("chkManicure")
        Find(Of TextBox)("txtCustomerName").Text = "Ann"
        ' With no total shown yet, Clear leaves the ticked box and the typed name as they were.
        Press("btnClear")
        Assert.True(Find(Of CheckBox)("chkManicure").Checked)
        Assert.Equal("Ann", Find(Of TextBox)("txtCustomerName").Text)
    End Sub

    <Fact>
    Public Sub Exit_ClosesTheForm()
        Press("btnExit")
        ' Closing a form that was opened with Show disposes it, so IsDisposed shows the form was
        ' closed.
        Assert.True(form.IsDisposed)
    End Sub

End Class
