' Reads BOOK.xml, adds the entry FIRST LAST EMAIL PHONE when it is given and saves the book, then lists it.
Module Program
    Function Main(args As String()) As Integer
        Dim book As New AddressBookDataSet
        If IO.File.Exists(args(0)) Then book.ReadXml(args(0))
        If args.Length = 5 Then
            Try
                book.Addresses.AddAddressesRow(args(1), args(2), args(3), args(4))
            Catch ex As Exception When TypeOf ex Is ArgumentException OrElse TypeOf ex Is DataException
                Console.WriteLine(ex.Message)
                Return 1
            End Try
            book.WriteXml(args(0))
        End If
        For Each entry As AddressBookDataSet.AddressesRow In book.Addresses
            Console.WriteLine("{0} {1} {2} {3} {4}", entry.AddressID, entry.FirstName, entry.LastName, entry.Email, entry.PhoneNumber)
        Next
        Return 0
    End Function
End Module
