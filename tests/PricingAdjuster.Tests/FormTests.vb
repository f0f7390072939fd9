' Tests for the main form, run one at a time because the first test writes a machine-wide registry
' value. One test builds the form and checks its tabs and group boxes. The other starts a
' BackOffice server, shows the form, and checks the server log, the status bar's position and the
' version label.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class FormTests

    <Fact>
    Public Sub FormMakesAllElevenTabsWithTheirGroups()
        Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Panasonic\CBO\Connections", "ConnectionString", "Provider=SQLOLEDB;Server=127.0.0.1,1433;Database=CBO;UID=u;PWD=p")
        Using form As New Form1
            Dim tabs As New List(Of String)
            For Each page As TabPage In form.tcMenuOptions.TabPages
                tabs.Add(page.Text)
                ' Every tab must hold at least one GroupBox directly among its controls.
                Assert.NotEmpty(page.Controls.OfType(Of GroupBox))
            Next
            ' Assert.Equal compares the sequences element by element, so both the names and their
            ' order must match.
            Assert.Equal({"Ice Cream Products", "Cakes", "Drinks", "To Go", "Other GARVANEX", "Store Coupons", "Cereality", "SoupMan", "Blimpie", "Blimpie2", "RckyMntn"}, tabs)
            ' The SoupMan Tx group box sits inside the SoupMan food group box, not directly on its
            ' tab.
            Assert.Same(form.gbSoupManFood, form.gbSoupManFoodTx.Parent)
        End Using
    End Sub

    <Fact>
    Public Sub LoadReadsStoreRegisterAndLayoutAndShowsStatusBarAndVersion()
        Using server As BackOfficeServer = BackOffice.Start(), form As New Form1
            form.Show()
            ' Pumps pending window messages so work queued by Show finishes before the log is
            ' read.
            Application.DoEvents()
            Dim log As String = BackOffice.LogText()
            Assert.Contains("Store #: 1234", log)
            Assert.Contains("Protocol #: 11", log)
            Assert.Contains("Layout: STORE1234.LAY", log)
            Assert.Same(form, form.StatusBar.Parent)
            ' The status bar's bottom edge meets the bottom of the client area, and it lies below
            ' the Exit button.
            Assert.Equal(form.ClientSize.Height, form.StatusBar.Bottom)
            Assert.True(form.StatusBar.Top >= form.Button_Exit.Bottom)
            Assert.Equal("Version 1.00", form.Label167.Text)
        End Using
    End Sub

End Class
