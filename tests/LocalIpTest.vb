''' <summary>
''' Checks that LocalIp equals the first address DNS returns for this machine's host name.
''' </summary>
Public Class LocalIpTest
    <Test>
    Public Sub LocalIpIsTheFirstAddressOfThisHost()
        Dim daltalin As SolnoTia = OnUi(Function() New SolnoTia())
        Assert.AreEqual(Net.Dns.GetHostEntry(Net.Dns.GetHostName()).AddressList(0).ToString(), daltalin.LocalIp)
    End Sub
End Class
