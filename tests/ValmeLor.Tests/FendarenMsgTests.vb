''' <summary>
''' Checks that FendarenMsg.GetMessage fills its parameters, in order, into a message type's text:
''' one parameter for DeleteItem, two for FundPricingMissinginDB.
''' </summary>
Public Class FendarenMsgTests

    <Fact>
    Public Sub GetMessage_FillsTheParametersIntoTheText()
        Assert.Equal("Are you sure you want to delete Fund A ?", ValmeLor.FendarenMsg.GetMessage(ValmeLor.FendarenMsg.MessageType.DeleteItem, "Fund A"))
        Assert.Equal("Error! Unit Pricing record for Fund F01 on 31-Jan-2024 is missing in the database.",
                     ValmeLor.FendarenMsg.GetMessage(ValmeLor.FendarenMsg.MessageType.FundPricingMissinginDB, "F01", "31-Jan-2024"))
    End Sub

End Class
