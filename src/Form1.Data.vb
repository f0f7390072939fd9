' Reads a store's setup and one PLU's price, tax flags, bottle deposit and description from SQL
' Server, and writes price, description and tax changes back, either for one PLU or for an
' inclusive range. Each method opens the shared myConnection and runs its commands. It closes the
' connection both in the Try body and in Finally, shows any exception in a message box instead of
' rethrowing it, and appends a log line through UpdateLog. The read methods return nothing and
' leave their results in form fields such as StoreID, RegisterType, nPrice and Desc. GetPrice,
' GetTax1, GetTax2 and GetBtlDep also write into ItemText, so ItemText must be used before the
' next of these calls. GetRegisterType has to run before GetBtlDep, which branches on
' RegisterType.
Imports System.Data.SqlClient

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Variable Declarations"

    ''' <summary>
    ''' Fields declared without a type are Object and late-bound, so values keep whatever type the
    ''' reader or caller supplied.
    ''' </summary>
    Dim myCommand
    ''' <summary>
    ''' ra takes the row count from each ExecuteNonQuery. An update whose PLU or range matches no
    ''' rows returns 0 without an exception, so no message box appears and the log still records the
    ''' change.
    ''' </summary>
    Dim ra
    Dim Taxable
    ''' <summary>
    ''' Methods that take a PLU parameter shadow this field. GetStoreID, GetRegisterType,
    ''' ModifyTaxRange and ModifyBevTaxRange have no such parameter, so their error messages show
    ''' whatever this field holds.
    ''' </summary>
    Dim plu_nPLU
    Dim Price
    Dim ItemText
    Dim plu_nPLUFirst
    Dim plu_nPLULast
    Dim Tax1
    Dim Tax2
    Dim Tax
    Dim StoreID
    Dim nProtocolID
    ''' <summary>
    ''' Written only by GetRegisterType and read by GetBtlDep to choose between the tandem-PLU query
    ''' and the group query.
    ''' </summary>
    Dim RegisterType
    Dim nLayout
    Dim ntax1
    Dim nTax2
    Dim nTandemPLU
    Dim nGroupID

#End Region

#Region "Retrieve Original Data"

    ''' <summary>
    ''' Every read loop keeps only the last row returned. If no row comes back, the store, protocol
    ''' and layout keep their values from any earlier call, and a PLU's reads find nothing.
    ''' </summary>
    Public Sub GetStoreID()
        Try
            ' Because the open is inside Try, a failed open also lands in the Catch, and Finally
            ' closes the connection on every path.
            myConnection.open()
            Dim store As New SqlClient.SqlCommand("SELECT sto_nStoreID FROM Store", myConnection)
            Dim reader As SqlClient.SqlDataReader
            reader = store.ExecuteReader
            While reader.Read
                StoreID = reader("sto_nStoreID")
            End While
            ' Reached only after a successful read. On an exception the Catch shows a message and
            ' nothing is logged.
            UpdateLog("Store #: " & StoreID)
            reader.Close()
            myConnection.Close()
        Catch ex As Exception
            MessageBox.Show("An error occured during Store Number retrieval.  The error message for PLU # " & plu_nPLU & " is: " & ex.Message)
        Finally
            myConnection.Close()
        End Try
        ' A Catch block fills the Err object with the caught exception, so clearing it here keeps
        ' later code that checks Err from seeing this failure.
        Err.Clear()
    End Sub

    Public Sub GetRegisterType()
        Try
            myConnection.open()
            Dim protocolcmd As New SqlClient.SqlCommand("SELECT pro_nProtocolID FROM Store", myConnection)
            Dim reader2 As SqlClient.SqlDataReader
            reader2 = protocolcmd.ExecuteReader
            While reader2.Read
                ' nProtocolID keeps the column's numeric type. The late-bound comparisons below
                ' against string literals convert the string to a number, so a protocol of 9
                ' matches "9".
                nProtocolID = reader2("pro_nProtocolID")
            End While
            reader2.Close()
            ' Protocol 9 maps to "5500", and 11, 12 and 13 map to "7900"; any other protocol
            ' leaves RegisterType as it was.
            If nProtocolID = "9" Then
                RegisterType = "5500"
            End If
            If nProtocolID = "11" Then
                RegisterType = "7900"
            End If
            If nProtocolID = "12" Then
                RegisterType = "7900"
            End If
            If nProtocolID = "13" Then
                RegisterType = "7900"
            End If
            ' The protocol is logged even when it maps to no register type, which is the only
            ' record of why RegisterType stayed unchanged.
            UpdateLog("Protocol #: " & nProtocolID)

            myConnection.Close()
        Catch ex As Exception
            MessageBox.Show("An error occured during Register Type retrieval.  The error message for PLU # " & plu_nPLU & " is: " & ex.Message)
        Finally
            myConnection.Close()
        End Try
        Err.Clear()
    End Sub

    Public Sub GetLayout()
        Try
            myConnection.open()
            ' The device ID 101 is fixed in the query, so only that workstation's layout file is
            ' read.
            Dim layoutcmd As New SqlClient.SqlCommand("SELECT wl_sLayoutFile FROM WorkstationLayout Where dev_nDeviceID = 101", myConnection)
            Dim reader3 As SqlClient.SqlDataReader
            reader3 = layoutcmd.ExecuteReader
            While reader3.Read
                nLayout = reader3("wl_sLayoutFile")
            End While
            reader3.Close()
            UpdateLog("Layout: " & nLayout)
            myConnection.Close()
        Catch ex As Exception
            MessageBox.Show("An error occured during Layout retrieval.  The error message for Layout is: " & ex.Message)
        Finally
            myConnection.Close()
        End Try
        Err.Clear()
    End Sub

    ''' <summary>
    ''' The parameter shadows the field of the same name, and AddWithValue takes its SQL type from
    ''' the runtime type of the value passed.
    ''' </summary>
    Public Sub GetPrice(ByVal plu_nPLU)
        Try
            myConnection.open()

            ' Only price level 1 is read.
            Dim pricecmd As New SqlClient.SqlCommand("SELECT plpr_nPrice FROM PLUPrice Where PLU_NPLU = @plu and plpr_nPriceLevel = 1", myConnection)
            pricecmd.Parameters.AddWithValue("@plu", plu_nPLU)
            Dim reader4 As SqlClient.SqlDataReader
            reader4 = pricecmd.ExecuteReader
            ' Clearing nPrice first keeps a PLU with no level-1 price row from showing the price
            ' left over from the previous PLU.
            nPrice = Nothing
            While reader4.Read
                ' The column name differs in case from the SELECT. SqlDataReader's name lookup
                ' falls back to a case-insensitive match, so it still finds plpr_nPrice.
                nPrice = reader4("plpr_nprice")
            End While
            UpdateLog("Original Price for PLU #: " & plu_nPLU & " was " & Format(nPrice, "0.00"))
            reader4.Close()
            myConnection.Close()
            ' ItemText gets two decimals, e.g. 2.5 becomes "2.50".
            ItemText = Format(nPrice, "0.00")
        Catch ex As Exception
            MessageBox.Show("An error occured during Price retrieval.  The error message for PLU # " & plu_nPLU & " is: " & ex.Message)
        Finally
            myConnection.Close()
        End Try
        Err.Clear()
    End Sub

    Public Sub GetTax1(ByVal plu_nPLU)
        Try
            myConnection.open()

            Dim taxcmd As New SqlClient.SqlCommand("SELECT plu_bUseTax1 FROM PLU Where PLU_NPLU = @plu", myConnection)
            taxcmd.Parameters.AddWithValue("@plu", plu_nPLU)
            Dim reader5 As SqlClient.SqlDataReader
            reader5 = taxcmd.ExecuteReader
            ' The reset to Nothing matters when no row matches. Late-bound comparison treats
            ' Nothing as 0, so an unknown PLU ends with ItemText set to "False" instead of the
            ' previous PLU's value.
            ntax1 = Nothing
            While reader5.Read
                ntax1 = reader5("plu_bUseTax1")
            End While
            UpdateLog("Original Tax1 for PLU #: " & plu_nPLU & " was " & ntax1)
            reader5.Close()
            myConnection.Close()
            ' A bit column reads as Boolean, and late-bound comparison turns True into -1, so True
            ' matches -1 and False matches 0. A NULL matches neither and leaves ItemText
            ' unchanged.
            If ntax1 = -1 Then
                ItemText = "True"
            End If
            If ntax1 = 0 Then
                ItemText = "False"
            End If
        Catch ex As Exception
            MessageBox.Show("An error occured during Tax 1 retrieval.  The error message for PLU # " & plu_nPLU & " is: " & ex.Message)
        Finally
            myConnection.Close()
        End Try
        Err.Clear()
    End Sub

    ''' <summary>
    ''' Follows the same steps as GetTax1 but reads plu_bUseTax2. It includes the reset to Nothing
    ''' that makes an unknown PLU read as "False".
    ''' </summary>
    Public Sub GetTax2(ByVal plu_nPLU)
        Try
            myConnection.open()
            Dim tax2cmd As New SqlClient.SqlCommand("SELECT plu_bUseTax2 FROM PLU Where PLU_NPLU = @plu", myConnection)
            tax2cmd.Parameters.AddWithValue("@plu", plu_nPLU)
            Dim reader6 As SqlClient.SqlDataReader
            reader6 = tax2cmd.ExecuteReader
            nTax2 = Nothing
            While reader6.Read
                nTax2 = reader6("plu_bUseTax2")
            End While
            UpdateLog("Original Tax2 for PLU #: " & plu_nPLU & " was " & nTax2)
            reader6.Close()
            myConnection.Close()
            If nTax2 = -1 Then
                ItemText = "True"
            End If
            If nTax2 = 0 Then
                ItemText = "False"
            End If
        Catch ex As Exception
            MessageBox.Show("An error occured during Tax 2 retrieval.  The error message for PLU # " & plu_nPLU & " is: " & ex.Message)
        Finally
            myConnection.Close()
        End Try
        Err.Clear()
    End Sub

    ''' <summary>
    ''' RegisterType must already be set by GetRegisterType. If it is neither "5500" nor "7900", no
    ''' query runs and the log shows whatever ItemText held before.
    ''' </summary>
    Public Sub GetBtlDep(ByVal plu_nPLU)
        Try
            myConnection.open()


            ' The connection is already open at this point, so it opens and closes even when
            ' RegisterType matches neither branch.
            If RegisterType = "5500" Then

                Dim tandemcmd As New SqlClient.SqlCommand("SELECT plu_nTandemPLU FROM PLU Where PLU_NPLU = @plu", myConnection)
                tandemcmd.Parameters.AddWithValue("@plu", plu_nPLU)

                Dim reader7 As SqlClient.SqlDataReader

                reader7 = tandemcmd.ExecuteReader
                ' Starting from DBNull instead of Nothing lets the ToString calls below run when
                ' no row matches, giving "" and therefore "False". A late-bound ToString on
                ' Nothing would throw there.
                nTandemPLU = DBNull.Value

                While reader7.Read
                    nTandemPLU = reader7("plu_nTandemPLU")
                End While
                reader7.Close()
                ' A NULL column reads as DBNull, whose ToString gives an empty string, so NULL
                ' counts as no deposit, just like 0.
                If nTandemPLU.ToString = "" Then
                    ItemText = "False"
                End If
                If nTandemPLU.ToString = "0" Then
                    ItemText = "False"
                End If
                ' On "5500" registers, only tandem PLU 301 means a deposit; any other value leaves
                ' ItemText as it was.
                If nTandemPLU.ToString = "301" Then
                    ItemText = "True"
                End If

            ElseIf RegisterType = "7900" Then

                Dim groupcmd As New SqlClient.SqlCommand("SELECT tgp_nGroupID FROM PLU Where PLU_NPLU = @plu", myConnection)
                groupcmd.Parameters.AddWithValue("@plu", plu_nPLU)

                Dim reader8 As SqlClient.SqlDataReader

                reader8 = groupcmd.ExecuteReader
                ' As in the tandem branch, starting from DBNull means a PLU with no row gives ""
                ' and ends as "False". For example, group 5 gives "True" and group 1 gives
                ' "False".
                nGroupID = DBNull.Value

                While reader8.Read
                    nGroupID = reader8("tgp_nGroupID")
                End While
                reader8.Close()

                ' On "7900" registers, any group other than empty, 0 and 1 sets ItemText to
                ' "True".
                ItemText = "True"
                If nGroupID.ToString = "" Then
                    ItemText = "False"
                End If

                If nGroupID.ToString = "0" Then
                    ItemText = "False"
                End If
                If nGroupID.ToString = "1" Then
                    ItemText = "False"
                End If

            End If

            UpdateLog("Original Bottle Deposit for PLU #: " & plu_nPLU & " was " & ItemText)

            myConnection.Close()
        Catch ex As Exception
            MessageBox.Show("An error occured during Bottle Deposit Retrieval.  The error message for PLU # " & plu_nPLU & " is: " & ex.Message)
        Finally
            myConnection.Close()
        End Try
        Err.Clear()
    End Sub

    Public Sub GetDesc(ByVal plu_nPLU)
        Try
            myConnection.open()
            Dim desccmd As New SqlClient.SqlCommand("SELECT plu_sDescription FROM PLU Where PLU_NPLU = @plu", myConnection)
            desccmd.Parameters.AddWithValue("@plu", plu_nPLU)
            Dim reader9 As SqlClient.SqlDataReader
            reader9 = desccmd.ExecuteReader
            ' Desc is cleared first, and DBNull.ToString gives "", so a missing row and a NULL
            ' description both leave Desc empty. Unlike the other PLU reads, this method leaves
            ' ItemText untouched.
            Desc = ""
            While reader9.Read
                Desc = reader9("plu_sDescription").ToString
            End While
            UpdateLog("Original Description for PLU #: " & plu_nPLU & " was " & Desc)
            reader9.Close()
            myConnection.Close()
        Catch ex As Exception
            MessageBox.Show("An error occured during Description retrieval.  The error message for PLU # " & plu_nPLU & " is: " & ex.Message)
        Finally
            myConnection.Close()
        End Try
        Err.Clear()
    End Sub

#End Region

#Region "Modify Data"

#Region "Modify Tax Data"

    ''' <summary>
    ''' Taxable goes to AddWithValue as given, so its runtime type sets the SQL type. A Boolean True
    ''' is sent as bit 1 and False as bit 0.
    ''' </summary>
    Public Sub ModifyTax(ByVal plu_nPLU, ByVal Taxable)
        Try
            myConnection.Open()
            myCommand = New sqlclient.sqlcommand("Update PLU" & " Set " & "PLU_BUSETAX1 = @taxable" & " Where plu_nplu = @plu", myConnection)
            myCommand.Parameters.AddWithValue("@taxable", Taxable)
            myCommand.Parameters.AddWithValue("@plu", plu_nPLU)
            ra = myCommand.ExecuteNonQuery
            myConnection.Close()
        Catch ex As Exception
            MessageBox.Show("An error occured during Tax 1 modify.  The error message for PLU # " & plu_nPLU & " is: " & ex.Message)
        Finally
            myConnection.Close()
        End Try
        Err.Clear()
        ' This runs after the Try block, so the change is logged even when the update threw.
        UpdateLog("Updating Tax for PLU #: " & plu_nPLU & " to " & Taxable)


    End Sub

    Public Sub ModifyTaxRange(ByVal plu_nPLUFirst, ByVal plu_nPLULast, ByVal Taxable)
        Try
            myConnection.Open()
            ' BETWEEN includes both ends, so 100 to 105 covers up to six PLUs. If the first is
            ' greater than the last, no rows change.
            myCommand = New sqlclient.sqlcommand("Update PLU" & " Set " & "PLU_BUSETAX1 = @taxable" & " Where plu_nplu Between @first and @last", myConnection)
            myCommand.Parameters.AddWithValue("@taxable", Taxable)
            myCommand.Parameters.AddWithValue("@first", plu_nPLUFirst)
            myCommand.Parameters.AddWithValue("@last", plu_nPLULast)
            ra = myCommand.ExecuteNonQuery
            myConnection.Close()
        Catch ex As Exception
            MessageBox.Show("An error occured during Tax 1 Range modify.  The error message for PLU # " & plu_nPLU & " is: " & ex.Message)
        Finally
            myConnection.Close()
        End Try
        Err.Clear()
        UpdateLog("Updating Tax for PLU's from " & plu_nPLUFirst & " to PLU's " & plu_nPLULast & " to " & Taxable)


    End Sub

#End Region

#Region "Modify Price and Description Data"

    ''' <summary>
    ''' Only price level 1 is written, as GetPrice reads it.
    ''' </summary>
    Public Sub ModifyPrice(ByVal plu_nPLU, ByVal Price)
        Try
            myConnection.Open()
            myCommand = New SqlClient.SqlCommand("Update PLUPrice Set plpr_nPrice = @price Where plu_nplu = @plu and plpr_nPriceLevel = 1", myConnection)
            myCommand.Parameters.AddWithValue("@price", Price)
            myCommand.Parameters.AddWithValue("@plu", plu_nPLU)
            ' If the PLU has no level-1 row in PLUPrice, this update changes nothing and no row is
            ' inserted.
            ra = myCommand.ExecuteNonQuery
            myConnection.Close()
        Catch ex As Exception
            MessageBox.Show("An error occured during Price modify.  The error message for PLU # " & plu_nPLU & " is: " & ex.Message)
        Finally
            myConnection.Close()
        End Try
        Err.Clear()
        UpdateLog("Updating Price for PLU #: " & plu_nPLU & " to " & Price)
    End Sub

    ''' <summary>
    ''' The Desc parameter shadows the form's Desc field that GetDesc fills, so this method leaves
    ''' that field unchanged.
    ''' </summary>
    Public Sub ModifyDesc(ByVal plu_nPLU, ByVal Desc)
        Try
            myConnection.Open()
            myCommand = New SqlClient.SqlCommand("Update PLU Set plu_sDescription = @desc Where plu_nplu = @plu", myConnection)
            myCommand.Parameters.AddWithValue("@desc", Desc)
            myCommand.Parameters.AddWithValue("@plu", plu_nPLU)
            ra = myCommand.ExecuteNonQuery
            myConnection.Close()
        Catch ex As Exception
            MessageBox.Show("An error occured during Description modify.  The error message for PLU # " & plu_nPLU & " is: " & ex.Message)
        Finally
            myConnection.Close()
        End Try
        Err.Clear()
        UpdateLog("Updating Description for PLU #: " & plu_nPLU & " to " & Desc)
    End Sub

#End Region

#Region "Modify Beverage Tax Data"

    Public Sub ModifyBevTax(ByVal plu_nPLU, ByVal Taxable)
        Try
            myConnection.Open()
            ' Tax1 is cleared before Tax2 is set. The two statements are separate with no
            ' transaction, so if the second one fails, Tax1 stays cleared.
            myCommand = New sqlclient.sqlcommand("Update PLU" & " Set " & "PLU_BUSETAX1 = 0 Where plu_nplu = @plu", myConnection)
            myCommand.Parameters.AddWithValue("@plu", plu_nPLU)
            ra = myCommand.ExecuteNonQuery
            ' A new command object is built for the second statement, so @plu must be added again,
            ' because the first command's parameters do not carry over.
            myCommand = New sqlclient.sqlcommand("Update PLU" & " Set " & "PLU_BUSETAX2 = @taxable" & " Where plu_nplu = @plu", myConnection)
            myCommand.Parameters.AddWithValue("@taxable", Taxable)
            myCommand.Parameters.AddWithValue("@plu", plu_nPLU)
            ra = myCommand.ExecuteNonQuery
            myConnection.Close()
        Catch ex As Exception
            MessageBox.Show("An error occured during Bev Tax modify.  The error message for PLU # " & plu_nPLU & " is: " & ex.Message)
        Finally
            myConnection.Close()
        End Try
        Err.Clear()
        UpdateLog("Updating Beverage Tax for PLU #: " & plu_nPLU & " to " & Taxable)


    End Sub

    Public Sub ModifyBevTaxRange(ByVal plu_nPLUFirst, ByVal plu_nPLULast, ByVal Taxable)
        Try
            myConnection.Open()
            ' The same two-step order as ModifyBevTax, applied to every PLU in the inclusive
            ' range.
            myCommand = New sqlclient.sqlcommand("Update PLU" & " Set " & "PLU_BUSETAX1 = 0 Where plu_nplu Between @first and @last", myConnection)
            myCommand.Parameters.AddWithValue("@first", plu_nPLUFirst)
            myCommand.Parameters.AddWithValue("@last", plu_nPLULast)
            ra = myCommand.ExecuteNonQuery
            ' As in ModifyBevTax, the second command needs its own copies of @first and @last.
            myCommand = New sqlclient.sqlcommand("Update PLU" & " Set " & "PLU_BUSETAX2 = @taxable" & " Where plu_nplu Between @first and @last", myConnection)
            myCommand.Parameters.AddWithValue("@taxable", Taxable)
            myCommand.Parameters.AddWithValue("@first", plu_nPLUFirst)
            myCommand.Parameters.AddWithValue("@last", plu_nPLULast)
            ra = myCommand.ExecuteNonQuery
            myConnection.Close()
        Catch ex As Exception
            MessageBox.Show("An error occured during Bev Tax Range modify.  The error message for PLU # " & plu_nPLU & " is: " & ex.Message)
        Finally
            myConnection.Close()
        End Try
        Err.Clear()
        UpdateLog("Updating Beverage Tax for PLU's from " & plu_nPLUFirst & " to PLU's " & plu_nPLULast & " to " & Taxable)


    End Sub

#End Region

#End Region


End Class
