''' <summary>
''' The first commit's helpers: DDMB's byte sums and DetailedException's joined details.
''' </summary>
Public Class ModulesTests

    <Fact>
    Public Sub AddBytesAssembleLesOctets()
        ' 258 = 1 × 256 + 2, so the first byte is the high one; likewise 1 × 65536 + 2 = 65538,
        ' and four 255s give 2^32 − 1.
        Assert.Equal(258, IPCammanager.DDMB.Add2Bytes(1, 2))
        Assert.Equal(65535, IPCammanager.DDMB.Add2Bytes(255, 255))
        Assert.Equal(65538.0, IPCammanager.DDMB.Add4Bytes(0, 1, 0, 2))
        Assert.Equal(4294967295.0, IPCammanager.DDMB.Add4Bytes(255, 255, 255, 255))
    End Sub

    <Fact>
    Public Sub JoinDetailsSepareParDesBarres()
        Dim erreur As New Errors.DetailedException(1600, New Object() {1600, "cam"})
        erreur.AddDetail(3)
        Assert.Equal("1600/cam/3", erreur.JoinDetails())
        Assert.Equal("", New Errors.DetailedException().JoinDetails())
    End Sub

End Class
