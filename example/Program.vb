''' <summary>
''' Builds two ImportedAccountModel instances with object initializers, leaving IsSelected at its
''' default for the first, and prints every property of each to the console.
''' </summary>
Module Program
    Sub Main()
        For Each account In {New ImportedAccountModel With {.FullName = "Ann", .PhoneNumber = "556", .Account = "ann"},
                New ImportedAccountModel With {.FullName = "Bo", .PhoneNumber = "555", .Account = "bo", .IsSelected = True}}
            Console.WriteLine($"{account.FullName} {account.PhoneNumber} {account.Account} selected: {account.IsSelected}")
        Next
    End Sub
End Module
