<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class FormTests

    <Fact>
    Public Sub FormMakesAllElevenTabsWithTheirGroups()
        Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Panasonic\CBO\Connections", "ConnectionString", "Provider=SQLOLEDB;Server=127.0.0.1,1433;Database=CBO;UID=u;PWD=p")
        Using form As New Form1
            Dim tabs As New List(Of String)
            For Each page As TabPage In form.tcMenuOptions.TabPages
                tabs.Add(page.Text)
                Assert.NotEmpty(page.Controls.OfType(Of GroupBox))
            Next
            Assert.Equal({"Ice Cream Products", "Cakes", "Drinks", "To Go", "Other GARVANEX", "Store Coupons", "Cereality", "SoupMan", "Blimpie", "Blimpie2", "RckyMntn"}, tabs)
            Assert.Same(form.gbSoupManFood, form.gbSoupManFoodTx.Parent)
        End Using
    End Sub

End Class
