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
