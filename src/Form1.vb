Imports System.Data.SqlClient

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Variables"

    Dim myConnection As Object = New SqlConnection(GetSmpConnectionString())


    'Price Settings
    Dim nPrice As Double = 0
    Dim Desc As String = ""
    Dim objToday As Date = Date.Today
    ''' <summary>
    ''' Read once when the form is built, so every file stamped this session shares one time.
    ''' </summary>
    Dim objNow As DateTime = DateTime.Now
    ''' <summary>
    ''' hh is 12-hour, so tt keeps AM and PM apart; 2:05 PM gives "_0205PM".
    ''' </summary>
    Dim FileDate As String = Format(objNow, "MM-dd_hhmmtt")
    Dim bLoading As Boolean = False
    ''' <summary>
    ''' A missing key falls back to "", so SMPVer is never Nothing.
    ''' </summary>
    Dim SMPVer As String = If(Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Panasonic\CBO", "SMPVersion", ""), "").ToString

    'Progress Bar
    Public StatusBar As New ProgressStatus

#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        InitializeStatusBar()
        GetStoreID()
        GetRegisterType()
        GetLayout()
        Label167.Text = String.Format(Label167.Text, My.Application.Info.Version.Major, My.Application.Info.Version.Minor)
    End Sub

    ''' <summary>
    ''' Both exit buttons ask first; the program ends when this, its main form, closes.
    ''' </summary>
    Private Sub Button_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Exit.Click, btExit.Click
        If DialogExit.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            Me.Close()
        End If
    End Sub

#Region "Store Coupons"

    ''' <summary>
    ''' The number in TextBox_CpnNumber when it is a coupon from 1 to 99, else 0.
    ''' </summary>
    Private Function CouponNumber() As Integer
        Dim nCoupon As Integer
        If Integer.TryParse(TextBox_CpnNumber.Text, nCoupon) AndAlso nCoupon >= 1 AndAlso nCoupon <= 99 Then
            Return nCoupon
        End If
        Return 0
    End Function

    ''' <summary>
    ''' Looks up the coupon nStep from the one in TextBox_CpnNumber, staying within 1 to 99.
    ''' </summary>
    Private Sub LookUpCoupon(ByVal nStep As Integer)
        Dim nCoupon As Integer = CouponNumber()
        If nCoupon = 0 Then
            TextBox_CPNStatus.Text = "Invalid"
            Return
        End If
        nCoupon = Math.Min(99, Math.Max(1, nCoupon + nStep))
        ' A read that fails keeps its field, so no description is left from the last coupon.
        Desc = ""
        TextBox_CpnNumber.Text = nCoupon
        GetPrice(nCoupon)
        TextBox_CpnPrice.Text = ItemText
        GetDesc(nCoupon)
        TextBox_CpnDesc.Text = Desc
        GetTax1(nCoupon)
        rbStoreCpnPricingFdTxY.Checked = (ItemText = "True")
        rbStoreCpnPricingFdTxN.Checked = Not rbStoreCpnPricingFdTxY.Checked
        GetTax2(nCoupon)
        rbStoreCpnPricingBvTxY.Checked = (ItemText = "True")
        rbStoreCpnPricingBvTxN.Checked = Not rbStoreCpnPricingBvTxY.Checked
        TextBox_CPNStatus.Text = "Found"
    End Sub

    Private Sub Button_CpnLookup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_CpnLookup.Click
        LookUpCoupon(0)
    End Sub

    Private Sub Button_CpnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_CpnPrev.Click
        LookUpCoupon(-1)
    End Sub

    Private Sub Button_CpnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_CpnNext.Click
        LookUpCoupon(1)
    End Sub

    ''' <summary>
    ''' The beverage tax goes first, as ModifyBevTax clears tax 1, which ModifyTax then sets.
    ''' </summary>
    Private Sub Button_CpnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_CpnUpdate.Click
        Dim nCoupon As Integer = CouponNumber()
        Dim nNewPrice As Decimal
        If nCoupon = 0 OrElse Not Decimal.TryParse(TextBox_CpnPrice.Text, nNewPrice) Then
            TextBox_CPNStatus.Text = "Invalid"
            Return
        End If
        ModifyPrice(nCoupon, nNewPrice)
        ModifyDesc(nCoupon, TextBox_CpnDesc.Text)
        ModifyBevTax(nCoupon, rbStoreCpnPricingBvTxY.Checked)
        ModifyTax(nCoupon, rbStoreCpnPricingFdTxY.Checked)
        TextBox_CPNStatus.Text = "Updated"
    End Sub

    Private Sub Button_CpnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_CpnClear.Click
        TextBox_CpnNumber.Clear()
        TextBox_CpnDesc.Clear()
        TextBox_CpnPrice.Clear()
        TextBox_CPNStatus.Clear()
        rbStoreCpnPricingFdTxY.Checked = False
        rbStoreCpnPricingFdTxN.Checked = False
        rbStoreCpnPricingBvTxY.Checked = False
        rbStoreCpnPricingBvTxN.Checked = False
    End Sub

#End Region

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

End Class
