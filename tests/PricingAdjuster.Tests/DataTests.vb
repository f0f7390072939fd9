''' <summary>
''' The public data calls of Form1.Data.vb against the back-office stand-in, read back from the
''' program's log and the database.
''' </summary>
Public Class DataTests

    Private Const Connections As String = "HKEY_LOCAL_MACHINE\SOFTWARE\Panasonic\CBO\Connections"

    <Fact>
    Public Sub ConnectionStringComesFromTheRegistrysOleDbString()
        Using server As BackOfficeServer = BackOffice.Start(), form As New Form1
            ' Provider is dropped, server becomes Data Source and Database becomes Initial
            ' Catalog, matched without regard to case. Trusted_Connection=Yes becomes Integrated
            ' Security=True, and UID and PWD become User ID and Password.
            Microsoft.Win32.Registry.SetValue(Connections, "ConnectionString", "Provider=SQLOLEDB;server=POS1;Database=Menu;Trusted_Connection=Yes")
            Assert.Equal("Data Source=POS1;Initial Catalog=Menu;Integrated Security=True", form.GetSmpConnectionString())
            Microsoft.Win32.Registry.SetValue(Connections, "ConnectionString", "Provider=SQLOLEDB;Server=127.0.0.1,1433;Database=CBO;Trusted_Connection=No;UID=u;PWD=p")
            Assert.Equal("Data Source=127.0.0.1,1433;Initial Catalog=CBO;Integrated Security=False;User ID=u;Password=p", form.GetSmpConnectionString())
            ' With no Trusted_Connection in the string, no Integrated Security key is added.
            Microsoft.Win32.Registry.SetValue(Connections, "ConnectionString", "Server=POS1;Database=Menu")
            Assert.Equal("Data Source=POS1;Initial Catalog=Menu", form.GetSmpConnectionString())
            ' Once the key is deleted, an empty string comes back.
            Microsoft.Win32.Registry.LocalMachine.DeleteSubKeyTree("SOFTWARE\Panasonic\CBO\Connections")
            Assert.Equal("", form.GetSmpConnectionString())
            ' "no", "FALSE" and "0" read as False in any case; "Yes", "SSPI" and even an empty
            ' string read as True.
            For Each word As String In {"no", "FALSE", "0"}
                Assert.False(form.YesNoAsBool(word))
            Next
            For Each word As String In {"Yes", "SSPI", ""}
                Assert.True(form.YesNoAsBool(word))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub PriceAndTaxesAreReadAndLogged()
        Using server As BackOfficeServer = BackOffice.Start(), form As New Form1
            ' PLU 2000 is expected to log a price of 0.00.
            form.GetPrice(1001)
            form.GetTax1(1001)
            form.GetTax2(1001)
            form.GetPrice(1002)
            form.GetTax1(1002)
            form.GetTax2(1002)
            form.GetPrice(2000)
            Dim log As String = BackOffice.LogText()
            Assert.Contains("Original Price for PLU #: 1001 was 2.50", log)
            Assert.Contains("Original Tax1 for PLU #: 1001 was True", log)
            Assert.Contains("Original Tax2 for PLU #: 1001 was False", log)
            Assert.Contains("Original Price for PLU #: 1002 was 1.79", log)
            Assert.Contains("Original Tax1 for PLU #: 1002 was False", log)
            Assert.Contains("Original Tax2 for PLU #: 1002 was True", log)
            Assert.Contains("Original Price for PLU #: 2000 was 0.00", log)
        End Using
    End Sub

    <Fact>
    Public Sub BottleDepositOnA5500RegisterIsTandemPlu301()
        Using server As BackOfficeServer = BackOffice.Start(), form As New Form1
            ' The Store row's protocol must be changed before GetRegisterType reads it. The next
            ' test leaves the seeded protocol in place and so takes the other register type.
            BackOffice.Query(server, "UPDATE Store SET pro_nProtocolID = @p0", 9)
            form.GetRegisterType()
            ' Asking for 1002 again after 1003 shows that a result does not carry over from one
            ' PLU to the next.
            For Each plu As Integer In {1002, 1003, 1002, 1001}
                form.GetBtlDep(plu)
            Next
            Assert.Equal({"1002 was True", "1003 was False", "1002 was True", "1001 was False"}, DepositLines())
        End Using
    End Sub

    <Fact>
    Public Sub BottleDepositOnA7900RegisterIsFalseOnlyForGroupsNoneZeroAndOne()
        Using server As BackOfficeServer = BackOffice.Start(), form As New Form1
            form.GetRegisterType()
            ' Each GetBtlDep follows a GetTax1 of the same PLU. Only 1002 is expected to log True.
            For Each plu As Integer In {1004, 1003, 1001, 1002}
                form.GetTax1(plu)
                form.GetBtlDep(plu)
            Next
            Assert.Equal({"1004 was False", "1003 was False", "1001 was False", "1002 was True"}, DepositLines())
        End Using
    End Sub

    <Fact>
    Public Sub TaxChangesReachTheDatabaseAndTheLog()
        Using server As BackOfficeServer = BackOffice.Start(), form As New Form1
            ' ModifyTaxRange(18, 16) has its bounds reversed. Because 16 and 18 still read False,
            ' a reversed range changes no rows.
            form.ModifyTax(5, False)
            form.ModifyTaxRange(12, 14, True)
            form.ModifyTaxRange(18, 16, True)
            form.ModifyBevTax(9, True)
            form.ModifyBevTaxRange(40, 41, True)
            ' Tax 1 expected for 5, 12, 14, 16, 18, 9 and 41: the beverage calls on 9 and 41 leave
            ' tax 1 False and set only tax 2 True.
            Assert.Equal({False, True, True, False, False, False, False}, {5, 12, 14, 16, 18, 9, 41}.Select(Function(plu) Tax(server, 1, plu)))
            Assert.Equal({True, True, True}, {9, 40, 41}.Select(Function(plu) Tax(server, 2, plu)))
            Dim log As String = BackOffice.LogText()
            Assert.Contains("Updating Tax for PLU #: 5 to False", log)
            Assert.Contains("Updating Tax for PLU's from 12 to PLU's 14 to True", log)
            Assert.Contains("Updating Beverage Tax for PLU #: 9 to True", log)
            Assert.Contains("Updating Beverage Tax for PLU's from 40 to PLU's 41 to True", log)
        End Using
    End Sub

    ''' <summary>
    ''' group 1 or 2 picks column plu_bUseTax1 or plu_bUseTax2. CBool converts the first value that
    ''' the query returns.
    ''' </summary>
    Private Function Tax(ByVal server As BackOfficeServer, ByVal group As Integer, ByVal plu As Integer) As Boolean
        Return CBool(BackOffice.Query(server, "SELECT plu_bUseTax" & group & " FROM PLU WHERE plu_nPLU = @p0", plu))
    End Function

    ''' <summary>
    ''' Splits on CRLF or LF and keeps the bottle deposit lines. The seven characters after "PLU #:
    ''' " are skipped, so "...PLU #: 1002 was True" gives "1002 was True".
    ''' </summary>
    Private Function DepositLines() As String()
        Return BackOffice.LogText().Split({vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries).Where(Function(line) line.Contains("Bottle Deposit")).Select(Function(line) line.Substring(line.IndexOf("PLU #: ") + 7)).ToArray()
    End Function

End Class
