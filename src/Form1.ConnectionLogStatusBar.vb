' Builds a SQL Server connection string from an OLE DB style string kept in the registry, turns
' yes/no text into Boolean, appends timestamped lines to a log file, and adds a two-panel status
' bar with a progress bar to the form. Option Strict Off lets the Object values returned by the
' connection builder and the late-bound panel variables be assigned without explicit casts. The
' status bar setup resizes the form, so it has to run while the form is being built.
Option Strict Off
Option Explicit On
Imports Microsoft.Win32
Imports System.IO
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Function GetSmpConnectionString reads  the SMP Connection String from Registry and return as SQL server connection string"
    Function GetSmpConnectionString() As String
        ' The value is read under HKEY_LOCAL_MACHINE, and Convert.ToString turns a missing key
        ' (Nothing) into an empty string, so both cases reach the early return below.
        Dim SMPConString As String = Convert.ToString(Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Panasonic\CBO\Connections", "ConnectionString", ""))
        ' Without the key or its value there is nothing to turn, and the form still opens.
        If SMPConString = "" Then Return ""
        Dim oleSMPConBuilder As System.Data.OleDb.OleDbConnectionStringBuilder
        Dim sqlSMPConBuilder As System.Data.SqlClient.SqlConnectionStringBuilder

        ' Parsing with the OLE DB builder splits the stored string into keys, which are then
        ' copied one at a time into the SQL builder.
        oleSMPConBuilder = New System.Data.OleDb.OleDbConnectionStringBuilder(SMPConString)

        sqlSMPConBuilder = New System.Data.SqlClient.SqlConnectionStringBuilder
        ' Item returns Object, and Option Strict Off converts it to the String that DataSource
        ' expects at run time.
        sqlSMPConBuilder.DataSource = oleSMPConBuilder.Item("server")
        sqlSMPConBuilder.InitialCatalog = oleSMPConBuilder.Item("Database").ToString

        ' Each optional key is copied only when present, so a string with only server and Database
        ' gives a connection with no credentials set.
        If oleSMPConBuilder.ContainsKey("Trusted_Connection") Then
            ' For example, Trusted_Connection=no gives IntegratedSecurity False, while "yes" or
            ' any value other than no/false/0 gives True.
            sqlSMPConBuilder.IntegratedSecurity = YesNoAsBool(oleSMPConBuilder.Item("Trusted_Connection").ToString)
        End If
        If oleSMPConBuilder.ContainsKey("UID") Then
            sqlSMPConBuilder.UserID = oleSMPConBuilder.Item("UID").ToString
        End If
        If oleSMPConBuilder.ContainsKey("PWD") Then
            sqlSMPConBuilder.Password = oleSMPConBuilder.Item("PWD").ToString
        End If

        ' Returns the rebuilt string in SqlClient syntax, with keys such as Data Source, Initial
        ' Catalog and User ID.
        GetSmpConnectionString = sqlSMPConBuilder.ConnectionString
    End Function
#End Region

    'convert from string "Yes" or "No" value to Boolean
    Function YesNoAsBool(ByVal s As String) As Boolean
        ' Lower-casing makes "NO", "No" and "no" match alike.
        Select Case s.ToLower
            Case "no", "false", "0"
                Return False
            ' Anything not explicitly negative counts as True, including "yes", "1", "maybe" and
            ' an empty string.
            Case Else
                Return True
        End Select
    End Function

    'Logging Information End
    Private Sub UpdateLog(ByVal strMessage As String)
        ' The True argument opens the file in append mode, so every call adds one line to a file
        ' in the application's base directory whose name includes FileDate.
        Dim objStreamWriter As StreamWriter = _
        New StreamWriter(System.AppDomain.CurrentDomain.BaseDirectory & _
        "\PriceAdj_Update" & FileDate & ".Log", True)

        'Write to the file:

        objStreamWriter.WriteLine(Now & " - " & strMessage)

        'Close the file:

        objStreamWriter.Close()
        ' The file is opened and closed on every call, so no handle stays open between messages.
        objStreamWriter.Dispose()
    End Sub

    Private Sub InitializeStatusBar()

        ' Declaring the panels as Object makes their property assignments late-bound, which relies
        ' on Option Strict Off.
        Dim statBarP1 As Object = New StatusBarPanel
        Dim statBarP2 As Object = New StatusBarPanel

        statBarP1.Text = "Status"
        ' The first panel keeps a fixed 100-pixel width for the "Status" caption.
        statBarP1.Width = 100

        ' Spring makes the second panel take all the width the first panel leaves.
        statBarP2.AutoSize = StatusBarPanelAutoSize.Spring

        With StatusBar

            'This code is only creating an empty space to the left of the 
            'text in the status bar.
            .Panels.Add(statBarP1)
            .Panels.Add(statBarP2)

            'This shows the status bar (Makes it visible)
            .ShowPanels = True

            'Here you can set the Max and Min of your progress bar, as well as the size
            .setProgressBar = 1
            ' With Minimum 0 and Maximum 9000, a progress value of 4500 shows the bar half full.
            .progressBar.Minimum = 0
            .progressBar.Maximum = 9000

        End With

        ' Under Mono an AutoSize form docks nothing and Maximized leaves the size as it is, so the
        ' form stops sizing itself and grows by the status bar, which docks below the exit buttons.
        Me.AutoSize = False
        ' AutoSize is turned off first, so the added height is kept.
        Me.Height += StatusBar.Height

        'Add Controls To Form
        Me.Controls.Add(StatusBar)

    End Sub

#Region " Windows Form Designer generated code "
    ''' <summary>
    ''' Friend WithEvents lets handlers bind to these controls through Handles clauses and lets
    ''' other code in the assembly reach them.
    ''' </summary>
    Friend WithEvents gbBlimpieMisc2Tx As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The N and Y radio buttons sit in pairs under the matching group box, so they behave as a
    ''' single yes/no choice.
    ''' </summary>
    Friend WithEvents rbBlimpieMisc2TxN As System.Windows.Forms.RadioButton
    Friend WithEvents rbBlimpieMisc2TxY As System.Windows.Forms.RadioButton
    Friend WithEvents gbBlimpieMisc1Tx As System.Windows.Forms.GroupBox
    Friend WithEvents rbBlimpieMisc1TxN As System.Windows.Forms.RadioButton
    Friend WithEvents rbBlimpieMisc1TxY As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox99 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents lblCateringCondTray As System.Windows.Forms.Label
    Friend WithEvents BLCatrCondTray As System.Windows.Forms.TextBox
    Friend WithEvents lblCateringFrshSalad As System.Windows.Forms.Label
    Friend WithEvents BLCatrFrshSalad As System.Windows.Forms.TextBox
    Friend WithEvents lblCateringFrtTray As System.Windows.Forms.Label
    Friend WithEvents BLCatrFrtTray As System.Windows.Forms.TextBox
    Friend WithEvents lblCateringVeggTray As System.Windows.Forms.Label
    Friend WithEvents BLCatrVeggTray As System.Windows.Forms.TextBox
    Friend WithEvents lblCateringChesTray As System.Windows.Forms.Label
    Friend WithEvents BLCatrChesTray As System.Windows.Forms.TextBox
    Friend WithEvents lblCateringPotSalad As System.Windows.Forms.Label
    Friend WithEvents BLCatrPotSalad As System.Windows.Forms.TextBox
    Friend WithEvents lblCateringGrmtDsrt As System.Windows.Forms.Label
    Friend WithEvents BLCatrGrmtDsrt As System.Windows.Forms.TextBox
    Friend WithEvents lblCateringCookieTray As System.Windows.Forms.Label
    Friend WithEvents BLCatrCookieTray As System.Windows.Forms.TextBox
    Friend WithEvents lblCateringMacSalad As System.Windows.Forms.Label
    Friend WithEvents BLCatrMacSalad As System.Windows.Forms.TextBox
    Friend WithEvents lblOtherOtherCupCake6Pk As System.Windows.Forms.Label
    Friend WithEvents othr_Cupcake6pk As System.Windows.Forms.TextBox
    Friend WithEvents lblOtherOtherCookie4Pk As System.Windows.Forms.Label
    Friend WithEvents othr_Cookie4Pk As System.Windows.Forms.TextBox
    Friend WithEvents lblCaterICCookie As System.Windows.Forms.Label
    Friend WithEvents ctr_cookie As System.Windows.Forms.TextBox
    Friend WithEvents Label388 As System.Windows.Forms.Label
    Friend WithEvents IcCofRgGh As System.Windows.Forms.TextBox
    Friend WithEvents lblHtBevIcedCoffeeReg As System.Windows.Forms.Label
    Friend WithEvents Label390 As System.Windows.Forms.Label
    Friend WithEvents IcCofRgLv As System.Windows.Forms.TextBox
    Friend WithEvents Label391 As System.Windows.Forms.Label
    Friend WithEvents IcCofRgLk As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BlCofRgGh As System.Windows.Forms.TextBox
    Friend WithEvents lblHtBevBlndCoffeeReg As System.Windows.Forms.Label
    Friend WithEvents Label386 As System.Windows.Forms.Label
    Friend WithEvents BlCofRgLv As System.Windows.Forms.TextBox
    Friend WithEvents Label387 As System.Windows.Forms.Label
    Friend WithEvents BlCofRgLk As System.Windows.Forms.TextBox
    Friend WithEvents IcCofFlGh As System.Windows.Forms.TextBox
    Friend WithEvents lblHtBevIcedCoffeeFlavored As System.Windows.Forms.Label
    Friend WithEvents IcCofFlLv As System.Windows.Forms.TextBox
    Friend WithEvents IcCofFlLk As System.Windows.Forms.TextBox
    Friend WithEvents BlCofFlGh As System.Windows.Forms.TextBox
    Friend WithEvents lblHtBevBlndCoffeeFlavored As System.Windows.Forms.Label
    Friend WithEvents BlCofFlLv As System.Windows.Forms.TextBox
    Friend WithEvents BlCofFlLk As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label389 As System.Windows.Forms.Label
#End Region
End Class
