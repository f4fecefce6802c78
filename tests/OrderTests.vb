Public Class OrderTests

    Private Shared Function Find(Of T As Control)(form As Form, name As String) As T
        Return CType(form.Controls.Find(name, True)(0), T)
    End Function

    <Fact>
    Public Sub ItemButtonsAddLinesAndTotal_ClearOrderEmptiesThem()
        Using form As New posExample.frmMain()
            form.Show()
            Dim takePayment = Find(Of Button)(form, "btnTakePayment")
            Dim list = Find(Of ListBox)(form, "listItems")
            Dim total = Find(Of Label)(form, "lblTotal")
            Assert.False(takePayment.Enabled)

            Find(Of Button)(form, "btnAddItem1").PerformClick()
            Find(Of Button)(form, "btnAddItem2").PerformClick()
            Find(Of Button)(form, "btnAddItem3").PerformClick()
            Find(Of Button)(form, "btnAddItem4").PerformClick()

            Assert.Equal(New String() {"$1.5  Coffee", "$2.9  Eggs", "$1.25  Toast", "$2  Oatmeal"}, list.Items.Cast(Of String)().ToArray())
            Assert.Equal("$7.65", total.Text)
            Assert.True(takePayment.Enabled)

            Find(Of Button)(form, "btnClearOrder").PerformClick()
            Assert.Empty(list.Items)
            Assert.Equal("$0.00", total.Text)
            Assert.False(takePayment.Enabled)
        End Using
    End Sub

End Class
