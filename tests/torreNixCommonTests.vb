''' <summary>
''' Checks that a failed registration yields an empty string.
''' </summary>
Public Class torreNixCommonTests

    <Fact>
    Public Sub RegisterReturnsEmptyWhenNothingAnswers()
        Assert.Equal("", torreNixCommon.qk_register_api("alice", "secret", "Kitchen PC"))
    End Sub
End Class
