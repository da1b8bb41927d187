''' <summary>
''' Checks that a fresh ImportedAccountModel starts with IsSelected false and FullName, PhoneNumber
''' and Account null, then that values assigned inside the With block on that same instance read
''' back unchanged.
''' </summary>
Public Class ImportedAccountModelTests
    <Fact>
    Sub StartsUnselectedThenKeepsValues()
        With New ImportedAccountModel
            Assert.False(.IsSelected)
            Assert.Null(.FullName)
            Assert.Null(.PhoneNumber)
            Assert.Null(.Account)
            .FullName = "Ann"
            .PhoneNumber = "555"
            .Account = "ann"
            .IsSelected = True
            Assert.Equal("Ann", .FullName)
            Assert.Equal("555", .PhoneNumber)
            Assert.Equal("ann", .Account)
            Assert.True(.IsSelected)
        End With
    End Sub
End Class
