Public Class Form1

    ''' <summary>
    ''' Windows Forms needs a single-threaded apartment on the UI thread.
    ''' </summary>
    <STAThread()> _
    Public Shared Sub Main()
        Application.Run(New Form1())
    End Sub

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' After Calculate this holds the discounted total, not the sum of prices.
    ''' </summary>
    Private mdecSubtotal As Decimal

    Private Const mdecMANICURE_PRICE As Decimal = 35
    Private Const mdecMAKEOVER_PRICE As Decimal = 125
    Private Const mdecHAIRSTYLING_PRICE As Decimal = 60
    Private Const mdecPERMANENTMAKEUP_PRICE As Decimal = 200
    ''' <summary>
    ''' Discounts are stored as the share kept, not the share taken off: 0.9 keeps 90% of the
    ''' subtotal.
    ''' </summary>
    Private Const mdecDISCOUNT10 As Decimal = 0.9
    Private Const mdecDISCOUNT20 As Decimal = 0.8

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        'close window
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each press recomputes everything from the current ticks, and unticked services get their
    ''' price label blanked so no price from an earlier press stays on screen.
    ''' </summary>
    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click
        'start each calculation from zero
        mdecSubtotal = 0

        'calculate subtotal
        If chkMakeover.Checked = True Then
            'if Makeover is checked, display Makeover price ($125)
            ' FormatCurrency uses the current culture's currency format.
            lblMakeover.Text = FormatCurrency(mdecMAKEOVER_PRICE)
            'add Makeover price ($125) to subtotal 
            mdecSubtotal = mdecSubtotal + mdecMAKEOVER_PRICE

        ElseIf chkMakeover.Checked = False Then
            'make sure nothing displays beside Makeover label
            lblMakeover.Text = ""
        End If

        If chkHairstyling.Checked = True Then
            'if Hairstyling is checked, display Hairstyling price ($60)
            lblHairstyling.Text = FormatCurrency(mdecHAIRSTYLING_PRICE)
            'add Hairstyling price ($60) to subtotal 
            mdecSubtotal = mdecSubtotal + mdecHAIRSTYLING_PRICE
        ElseIf chkHairstyling.Checked = False Then
            'make sure nothing displays beside Hairstyling label
            lblHairstyling.Text = ""
        End If

        If chkManicure.Checked = True Then
            'if Manicure is checked, display Manicure price ($35)
            lblManicure.Text = FormatCurrency(mdecMANICURE_PRICE)
            'add Manicure price ($35) to subtotal 
            mdecSubtotal = mdecSubtotal + mdecMANICURE_PRICE
        ElseIf chkManicure.Checked = False Then
            'make sure nothing displays beside Manicure label
            lblManicure.Text = ""
        End If

        If chkPermanentmakeup.Checked = True Then
            'if PermanentMakeup is checked, display PermanentMakeup price ($200)
            lblPermanentmakeup.Text = FormatCurrency(mdecPERMANENTMAKEUP_PRICE)
            'add PermanentMakeup price ($200) to subtotal 
            mdecSubtotal = mdecSubtotal + mdecPERMANENTMAKEUP_PRICE
        ElseIf chkPermanentmakeup.Checked = False Then
            'make sure nothing displays beside PermanentMakeup label
            lblPermanentmakeup.Text = ""
        End If

        ' The discount applies once to the whole subtotal after every service is added. For
        ' example, makeover plus manicure is 160, and a 20% discount makes it 128.
        If radDiscount10.Checked = True Then
            'if 10% discount is checked, multiply discount 10% (.9) by subtotal to get total
            mdecSubtotal = mdecSubtotal * mdecDISCOUNT10
        ElseIf radDiscount20.Checked = True Then
            'if 20% discount is checked, multiply discount 20% (.8) by subtotal to get total
            mdecSubtotal = mdecSubtotal * mdecDISCOUNT20
        ElseIf radDiscountNo.Checked = True Then
            'if no discount is checked, multiply discount 0% (1) by subtotal to get total
            mdecSubtotal = mdecSubtotal * 1
        End If

        'finally display the total
        lblTotalDue.Text = FormatCurrency(mdecSubtotal)

    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        ' The total label starts empty and is filled only by Calculate, so Clear leaves the screen
        ' unchanged until a total has been shown.
        If lblTotalDue.Text <> "" Then
            'make sure the total is numeric
            If IsNumeric(lblTotalDue.Text) Then
                'uncheck all
                chkMakeover.Checked = False
                chkHairstyling.Checked = False
                chkManicure.Checked = False
                chkPermanentmakeup.Checked = False

                'make sure total and all beside labels clear out
                lblTotalDue.Text = ""
                lblMakeover.Text = ""
                lblHairstyling.Text = ""
                lblManicure.Text = ""
                lblPermanentmakeup.Text = ""

                'set subtotal amount to zero
                mdecSubtotal = 0

                'reset discount
                radDiscount10.Checked = False
                radDiscount20.Checked = False
                radDiscountNo.Checked = False

                'initialize customer name
                txtCustomerName.Clear()

                'set focus into customer name for data input
                txtCustomerName.Focus()
            End If
        End If
    End Sub

End Class
