''' <summary>
''' Integration tests that run each entity context against a live database. Three of the tests walk
''' the same four phases, each in its own context: insert rows under fixed keys, read them back and
''' change fields, read again to check the changes and delete, then count to confirm the rows are
''' gone. A new context per phase makes every assertion read stored values instead of objects cached
''' by an earlier context. The last test instead saves one linked graph and checks that every link
''' comes back, and each test uses its own key values.
''' </summary>
Public Class DatabaseTests

    <Fact>
    Public Sub DACompanyEntitiesAddsReadsChangesAndDeletes()
        Using ctx As New DACompanyEntities()
            Dim company As CompanyInfo = CompanyInfo.CreateCompanyInfo(11)
            ' The non-ASCII letter checks that text survives the round trip through the database
            ' without being altered by its character set.
            company.CompanyName = "Zürich Abschlepp"
            company.CoLat = 40.123456F
            ctx.AddToCompanyInfo(company)
            ' The work order refers to company 11 only through the key value, not through a
            ' navigation property, and uses 12 as its own key.
            ctx.AddToWorkOrd(WorkOrd.CreateWorkOrd(11, 12))
            ctx.SaveChanges()
        End Using
        Using ctx As New DACompanyEntities()
            Dim company As CompanyInfo = ctx.CompanyInfo.Where(Function(c) c.Company_ID = 11).Single()
            Dim order As WorkOrd = ctx.WorkOrd.Where(Function(w) w.WorkOrd_id = 12).Single()
            ' CStr turns the key into text so both values can be checked in one string array
            ' comparison.
            Assert.Equal({"Zürich Abschlepp", "11"}, {company.CompanyName, CStr(order.Company_ID)})
            ' Exact comparison: the float read back must equal the single-precision value written,
            ' so a column that keeps fewer digits fails here.
            Assert.Equal(40.123456F, company.CoLat.Value)
            company.CoCity = "Bern"
            order.VMake = "Ford"
            ctx.SaveChanges()
        End Using
        Using ctx As New DACompanyEntities()
            Dim company As CompanyInfo = ctx.CompanyInfo.Where(Function(c) c.Company_ID = 11).Single()
            Dim order As WorkOrd = ctx.WorkOrd.Where(Function(w) w.WorkOrd_id = 12).Single()
            Assert.Equal({"Bern", "Ford"}, {company.CoCity, order.VMake})
            ' Both entities are only marked here and are removed together by the single
            ' SaveChanges below.
            ctx.DeleteObject(company)
            ctx.DeleteObject(order)
            ctx.SaveChanges()
        End Using
        Using ctx As New DACompanyEntities()
            ' Any() on each set, joined by OrElse, fails the test if either row is still present.
            Assert.False(ctx.CompanyInfo.Where(Function(c) c.Company_ID = 11).Any() OrElse ctx.WorkOrd.Where(Function(w) w.WorkOrd_id = 12).Any())
        End Using
    End Sub

    <Fact>
    Public Sub DAAssistantEntitiesAddsReadsChangesAndDeletes()
        Using ctx As New DAAssistantEntities()
            ctx.AddToDAAMC(DAAMC.CreateDAAMC(21))
            ctx.AddToDAAUser(DAAUser.CreateDAAUser(22, "user@example.com", False))
            ' The values 21 and 22 repeat the keys of the two rows added just above.
            ctx.AddToDAAUserMC(DAAUserMC.CreateDAAUserMC(23, 21, "C-21", "user", "secret", False, True, 22))
            ' An empty string is passed where Nothing would make the factory throw
            ' ConstraintException, as EntityTests checks.
            ctx.AddToDDCallLog(DDCallLog.CreateDDCallLog("C-21", 24, ""))
            ctx.SaveChanges()
        End Using
        Using ctx As New DAAssistantEntities()
            Dim mc As DAAMC = ctx.DAAMC.Where(Function(m) m.BSMC_ID = 21).Single()
            Dim user As DAAUser = ctx.DAAUser.Where(Function(u) u.User_id = 22).Single()
            Dim userMc As DAAUserMC = ctx.DAAUserMC.Where(Function(u) u.UserMC_ID = 23).Single()
            Dim callLog As DDCallLog = ctx.DDCallLog.Where(Function(l) l.DDCall_ID = 24).Single()
            Assert.Equal({"user@example.com", "user", "C-21"}, {user.email, userMc.ConUserName, callLog.Contractor_ID})
            mc.MCName = "Motor Club"
            user.City = "Springfield"
            userMc.MCConnected = True
            callLog.DDErrors = "timeout"
            ctx.SaveChanges()
        End Using
        Using ctx As New DAAssistantEntities()
            Dim mc As DAAMC = ctx.DAAMC.Where(Function(m) m.BSMC_ID = 21).Single()
            Dim user As DAAUser = ctx.DAAUser.Where(Function(u) u.User_id = 22).Single()
            Dim userMc As DAAUserMC = ctx.DAAUserMC.Where(Function(u) u.UserMC_ID = 23).Single()
            Dim callLog As DDCallLog = ctx.DDCallLog.Where(Function(l) l.DDCall_ID = 24).Single()
            ' CStr(True) yields "True", which is how the Boolean change is compared among the
            ' strings.
            Assert.Equal({"Motor Club", "Springfield", "True", "timeout"}, {mc.MCName, user.City, CStr(userMc.MCConnected), callLog.DDErrors})
            ctx.DeleteObject(mc)
            ctx.DeleteObject(user)
            ctx.DeleteObject(userMc)
            ctx.DeleteObject(callLog)
            ctx.SaveChanges()
        End Using
        Using ctx As New DAAssistantEntities()
            ' Adding the four counts gives 0 only when every deleted row is gone; one survivor
            ' makes the sum at least 1.
            Assert.Equal(0, ctx.DAAMC.Where(Function(m) m.BSMC_ID = 21).Count() + ctx.DAAUser.Where(Function(u) u.User_id = 22).Count() +
                ctx.DAAUserMC.Where(Function(u) u.UserMC_ID = 23).Count() + ctx.DDCallLog.Where(Function(l) l.DDCall_ID = 24).Count())
        End Using
    End Sub

    <Fact>
    Public Sub DAAdminEntitiesAddsReadsChangesAndDeletes()
        ' The 250 ms part is there so the round-trip check below also covers fractions of a
        ' second.
        Dim day As New Date(2026, 5, 6, 7, 8, 9, 250)
        Using ctx As New DAAdminEntities()
            ctx.AddToDACompany(DACompany.CreateDACompany(31, True))
            ctx.AddToDAUser(DAUser.CreateDAUser("secret", False, 32))
            ' 31 and 32 are the same values as the keys of the company and user added above, and
            ' 33 is the key the log is read back by.
            ctx.AddToLocateLog(LocateLog.CreateLocateLog(31, True, 33, day, "Locate", 32))
            ctx.SaveChanges()
        End Using
        Using ctx As New DAAdminEntities()
            Dim company As DACompany = ctx.DACompany.Where(Function(c) c.BSCompany_ID = 31).Single()
            Dim user As DAUser = ctx.DAUser.Where(Function(u) u.User_ID = 32).Single()
            Dim log As LocateLog = ctx.LocateLog.Where(Function(l) l.LocateLogId = 33).Single()
            ' ToString("o") prints the date with seven fractional digits, so the stored
            ' OperationDate must keep the milliseconds to match.
            Assert.Equal({"True", "secret", day.ToString("o")}, {CStr(company.ServerSideGPS), user.Login_password, log.OperationDate.ToString("o")})
            company.ServerSideGPS = False
            user.Login_password = "changed"
            log.OperationType = "Reverse"
            ctx.SaveChanges()
        End Using
        Using ctx As New DAAdminEntities()
            Dim company As DACompany = ctx.DACompany.Where(Function(c) c.BSCompany_ID = 31).Single()
            Dim user As DAUser = ctx.DAUser.Where(Function(u) u.User_ID = 32).Single()
            Dim log As LocateLog = ctx.LocateLog.Where(Function(l) l.LocateLogId = 33).Single()
            Assert.Equal({"False", "changed", "Reverse"}, {CStr(company.ServerSideGPS), user.Login_password, log.OperationType})
            ctx.DeleteObject(company)
            ctx.DeleteObject(user)
            ctx.DeleteObject(log)
            ctx.SaveChanges()
        End Using
        Using ctx As New DAAdminEntities()
            Assert.Equal(0, ctx.DACompany.Where(Function(c) c.BSCompany_ID = 31).Count() + ctx.DAUser.Where(Function(u) u.User_ID = 32).Count() +
                ctx.LocateLog.Where(Function(l) l.LocateLogId = 33).Count())
        End Using
    End Sub

    <Fact>
    Public Sub AccountDBEntitiesSavesAndLoadsAGraphWithEveryLink()
        Dim day As New Date(2026, 6, 1)
        Dim by As Guid = Guid.NewGuid()
        ' Everything built below is reachable from the account, so the one AddToAccounts call at
        ' the end adds the whole graph.
        Using ctx As New AccountDBEntities()
            Dim account As Accounts = Accounts.CreateAccounts(41, "Acme", day, by)
            Dim contact As Contacts = Contacts.CreateContacts(41, "Ann", "Lee", "555-0100", "ann@example.com", day, by)
            account.Contacts = contact
            account.Addresses = Addresses.CreateAddresses(41, "1 Main St", "Springfield", "IL", "62701", day, by, "US")
            ' A second address goes through the account's other address link, Addresses1, which
            ' the reads below must keep apart from Addresses.
            account.Addresses1 = Addresses.CreateAddresses(42, "2 Bill Rd", "Shelbyville", "IL", "62565", day, by, "US")
            Dim method As AccountPaymentMethods = AccountPaymentMethods.CreateAccountPaymentMethods(41, 7, True, 1, day, by)
            ' The payment method points at the same address object as the account's Addresses1 and
            ' at the same contact, so each is inserted once and shared.
            method.Addresses = account.Addresses1
            method.Contacts = contact
            account.AccountPaymentMethods.Add(method)
            Dim service As Service = Service.CreateService(41, "SKU-1", "Towing", "Towing", "Monthly towing", False)
            service.BillingCycle = BillingCycle.CreateBillingCycle(41, "Monthly", "Monthly", "Every month")
            service.ServicePricing.Add(ServicePricing.CreateServicePricing(41, 19.95D, "Base", "Base price"))
            Dim accountService As AccountServices = AccountServices.CreateAccountServices(41, 1, day, day, by)
            accountService.Service = service
            accountService.AccountServiceStatus = AccountServiceStatus.CreateAccountServiceStatus(41, "Active", "In service")
            accountService.AccountPaymentMethods = method
            account.AccountServices.Add(accountService)
            Dim invoice As Invoices = Invoices.CreateInvoices(41, day, 19.95D, 1, day, by)
            account.Invoices.Add(invoice)
            Dim item As LineItems = LineItems.CreateLineItems(41, 19.95D, day, by)
            item.Invoices = invoice
            item.AccountServices = accountService
            item.AccountPaymentMethods = method
            Dim payment As Transactions = Transactions.CreateTransactions(41, "Payment", day, 41, day, by)
            payment.Invoices = invoice
            payment.TransactionType = TransactionType.CreateTransactionType(41, "Credit", "Card payment")
            account.Transactions.Add(payment)
            ' The admin user's key is the same Guid used as CreatedBy; the admin joins the graph
            ' only through the contact and manager links set below.
            Dim admin As AdminUsers = AdminUsers.CreateAdminUsers(by, "admin", "secret")
            admin.Contacts = contact
            ' AccountManagers is built with an initializer rather than a factory; adding the one
            ' manager to both collections makes it the row that links this account and this admin.
            Dim manager As New AccountManagers() With {.AccountManagerId = 41}
            account.AccountManagers.Add(manager)
            admin.AccountManagers.Add(manager)
            ctx.AddToAccounts(account)
            ctx.SaveChanges()
        End Using
        Using ctx As New AccountDBEntities()
            ' Dotted Include paths load nested links, here the contact's admin users and their
            ' managers.
            Dim account As Accounts = ctx.Accounts.Include("Contacts.AdminUsers.AccountManagers").Include("Addresses").Include("Addresses1").Where(Function(a) a.AccountId = 41).Single()
            Dim method As AccountPaymentMethods = ctx.AccountPaymentMethods.Include("Accounts").Include("Addresses").Include("Contacts").Include("LineItems").Where(Function(m) m.AccountPaymentMethodId = 41).Single()
            Dim accountService As AccountServices = ctx.AccountServices.Include("Accounts").Include("AccountPaymentMethods").Include("AccountServiceStatus").Include("LineItems").
                Include("Service.BillingCycle").Include("Service.ServicePricing").Where(Function(s) s.AccountServiceId = 41).Single()
            Dim payment As Transactions = ctx.Transactions.Include("Accounts").Include("Invoices.Accounts").Include("Invoices.LineItems").Include("TransactionType").Where(Function(t) t.TransactionId = 41).Single()
            Assert.Equal({"1 Main St", "2 Bill Rd", "Ann"}, {account.Addresses.Line1, account.Addresses1.Line1, account.Contacts.FirstName})
            Assert.Equal({"2 Bill Rd", "Ann"}, {method.Addresses.Line1, method.Contacts.FirstName})
            Assert.Equal({"Towing", "Monthly", "Base", "Active", "Credit"}, {accountService.Service.Name, accountService.Service.BillingCycle.Name,
                accountService.Service.ServicePricing.Single().Description, accountService.AccountServiceStatus.DisplayText, payment.TransactionType.TransactionType1})
            ' All these queries run in one context, which returns one object per row, so
            ' Assert.Same proves the separately loaded links all lead to the same stored account.
            Assert.Same(account, method.Accounts)
            Assert.Same(account, accountService.Accounts)
            Assert.Same(account, payment.Accounts)
            Assert.Same(account, payment.Invoices.Accounts)
            Assert.Same(method, accountService.AccountPaymentMethods)
            ' Single() also asserts there is exactly one line item; comparing it by reference with
            ' the service's and payment method's line items shows all three links point at the one
            ' row.
            Dim item As LineItems = payment.Invoices.LineItems.Single()
            Assert.Same(item, accountService.LineItems.Single())
            Assert.Same(item, method.LineItems.Single())
            Dim admin As AdminUsers = account.Contacts.AdminUsers.Single()
            Assert.Equal({"admin", "41"}, {admin.Login, CStr(admin.AccountManagers.Single().AccountManagerId)})
            Assert.Same(admin.AccountManagers.Single(), account.AccountManagers.Single())
        End Using
    End Sub

End Class
