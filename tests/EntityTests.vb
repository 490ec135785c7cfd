''' <summary>
''' Unit tests of the entity classes that need no database. They check that the Create factories
''' refuse Nothing for required values and store the values they accept. They also check that
''' setting either end of an association updates the other end, and how an account with its services
''' comes through two serializers.
''' </summary>
Public Class EntityTests

    <Fact>
    Public Sub FactoriesRefuseAMissingRequiredValue()
        Dim day As New Date(2026, 1, 2)
        Dim by As Guid = Guid.NewGuid()
        ' Each call passes Nothing for one required argument; the factory must throw
        ' ConstraintException rather than build the entity.
        Assert.Throws(Of ConstraintException)(Function() Accounts.CreateAccounts(1, Nothing, day, by))
        Assert.Throws(Of ConstraintException)(Function() Addresses.CreateAddresses(1, "1 Main St", "Springfield", Nothing, "12345", day, by, "US"))
        Assert.Throws(Of ConstraintException)(Function() AdminUsers.CreateAdminUsers(by, "admin", Nothing))
        Assert.Throws(Of ConstraintException)(Function() DDCallLog.CreateDDCallLog("C1", 7, Nothing))
        Assert.Throws(Of ConstraintException)(Function() DAUser.CreateDAUser(Nothing, False, 3))
        Assert.Throws(Of ConstraintException)(Function() TransactionType.CreateTransactionType(2, Nothing, "Payment"))

        Dim account As Accounts = Accounts.CreateAccounts(5, "Acme", day, by)
        ' An Object array lets key, text, date and Guid be compared in one Assert.Equal.
        Assert.Equal({5, "Acme", day, by}, New Object() {account.AccountId, account.CompanyName, account.CreatedDate, account.CreatedBy})
        Dim address As Addresses = Addresses.CreateAddresses(6, "1 Main St", "Springfield", "IL", "62701", day, by, "US")
        Assert.Equal({"1 Main St", "Springfield", "IL", "62701", "US"}, {address.Line1, address.City, address.State, address.Zip, address.Country})
        ' An empty string is accepted where Nothing was refused above.
        Dim log As DDCallLog = DDCallLog.CreateDDCallLog("C1", 7, "")
        Assert.Equal({"C1", "7", ""}, {log.Contractor_ID, CStr(log.DDCall_ID), log.DDErrors})
        Dim credit As TransactionType = TransactionType.CreateTransactionType(2, "Credit", "Payment")
        Assert.Equal({"Credit", "Payment"}, {credit.TransactionType1, credit.Description})
    End Sub

    <Fact>
    Public Sub NavigationKeptInStepOnBothEnds()
        Dim account As New Accounts()
        Dim service As New AccountServices()
        ' Only the collection is changed here; the reverse reference checked next is filled in by
        ' the entity's relationship handling.
        account.AccountServices.Add(service)
        Assert.Same(account, service.Accounts)

        Dim invoice As New Invoices()
        Dim item As New LineItems()
        item.Invoices = invoice
        Assert.Contains(item, invoice.LineItems)

        Dim home As New Addresses()
        Dim billing As New Addresses()
        account.Addresses = home
        ' billing is linked from its Accounts1 side, which must set account.Addresses1 and leave
        ' the Addresses link to home untouched.
        billing.Accounts1.Add(account)
        Assert.Same(billing, account.Addresses1)
        Assert.Same(home, account.Addresses)
        ' Expected pattern: home appears only in Accounts and billing only in Accounts1, so the
        ' two address associations do not cross.
        Assert.Equal({True, False, False, True}, {home.Accounts.Contains(account), home.Accounts1.Contains(account), billing.Accounts.Contains(account), billing.Accounts1.Contains(account)})
    End Sub

    <Fact>
    Public Sub EntitiesSerialize()
        Dim account As Accounts = Accounts.CreateAccounts(9, "Acme", New Date(2026, 3, 4), Guid.NewGuid())
        account.AccountServices.Add(AccountServices.CreateAccountServices(1, 10, New Date(2026, 4, 1), New Date(2026, 3, 4), Guid.NewGuid()))
        account.AccountServices.Add(AccountServices.CreateAccountServices(2, 11, New Date(2026, 4, 1), New Date(2026, 3, 4), Guid.NewGuid()))
        Dim contract As New System.Runtime.Serialization.DataContractSerializer(GetType(Accounts))
        Dim stream As New IO.MemoryStream()
        contract.WriteObject(stream, account)
        ' Rewinding is needed because WriteObject leaves the stream at its end, where ReadObject
        ' would find nothing.
        stream.Position = 0
        Dim copy As Accounts = CType(contract.ReadObject(stream), Accounts)
        ' Sorting by key makes the check independent of the order in which the collection returns
        ' its items.
        Dim services As AccountServices() = copy.AccountServices.OrderBy(Function(s) s.AccountServiceId).ToArray()
        Assert.Equal({1, 2}, services.Select(Function(s) s.AccountServiceId))
        ' DataContractSerializer restores the back-references, so each service points to the
        ' deserialized copy, not to the original account.
        Assert.Same(copy, services(0).Accounts)
        Assert.Same(copy, services(1).Accounts)

        Dim xml As New System.Xml.Serialization.XmlSerializer(GetType(Accounts))
        Dim writer As New IO.StringWriter()
        xml.Serialize(writer, account)
        ' XmlSerializer writes only the scalar members here, so the services collection is absent
        ' from the XML and comes back empty while key, name and CreatedBy survive.
        Assert.DoesNotContain("<AccountServices", writer.ToString())
        Dim back As Accounts = CType(xml.Deserialize(New IO.StringReader(writer.ToString())), Accounts)
        Assert.Equal({"9", "Acme", account.CreatedBy.ToString()}, {CStr(back.AccountId), back.CompanyName, back.CreatedBy.ToString()})
        Assert.Empty(back.AccountServices)
    End Sub

End Class
