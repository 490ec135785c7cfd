''' <summary>
''' Writes sample rows through two entity contexts and reads them back, printing what the database
''' returns. Each write happens in its own Using block that ends with SaveChanges. Each read opens a
''' new context, so the printed values come from the store rather than from objects still tracked by
''' the writing context. The second half builds a small account graph whose related objects are
''' saved through one AddToAccounts call.
''' </summary>
Module Program
    Sub Main()
        Using ctx As New DACompanyEntities()
            Dim company As CompanyInfo = CompanyInfo.CreateCompanyInfo(1)
            company.CompanyName = "Example Towing"
            company.CoCity = "Springfield"
            ctx.AddToCompanyInfo(company)
            ' The work order takes the key the factory gave the company (1), which is also the
            ' value the read query below filters on.
            Dim order As WorkOrd = WorkOrd.CreateWorkOrd(company.Company_ID, 100)
            order.VMake = "Ford"
            order.VModel = "Focus"
            ctx.AddToWorkOrd(order)
            ctx.SaveChanges()
        End Using
        Using ctx As New DACompanyEntities()
            Dim company As CompanyInfo = (From c In ctx.CompanyInfo Where c.Company_ID = 1).First()
            Console.WriteLine("CompanyInfo {0}: {1}, {2}", company.Company_ID, company.CompanyName, company.CoCity)
            For Each order As WorkOrd In From w In ctx.WorkOrd Where w.Company_ID = company.Company_ID
                Console.WriteLine("WorkOrd {0}: {1} {2}", order.WorkOrd_id, order.VMake, order.VModel)
            Next
        End Using

        Dim day As Date = Date.Today
        Dim by As Guid = Guid.NewGuid()
        Using ctx As New AccountDBEntities()
            Dim account As Accounts = Accounts.CreateAccounts(1, "Example Towing", day, by)
            account.Contacts = Contacts.CreateContacts(1, "Ann", "Lee", "555-0100", "ann@example.com", day, by)
            account.Addresses = Addresses.CreateAddresses(1, "1 Main St", "Springfield", "IL", "62701", day, by, "US")
            Dim invoice As Invoices = Invoices.CreateInvoices(1, day, 49.5D, 1, day, by)
            invoice.LineItems.Add(LineItems.CreateLineItems(1, 49.5D, day, by))
            account.Invoices.Add(invoice)
            Dim payment As Transactions = Transactions.CreateTransactions(1, "Card payment", day, 1, day, by)
            payment.Invoices = invoice
            account.Transactions.Add(payment)
            ' Objects linked to the account through its navigation properties are added with it,
            ' so the contact, address, invoice, line item and transaction need no AddTo calls of
            ' their own.
            ctx.AddToAccounts(account)
            ctx.SaveChanges()
        End Using
        Using ctx As New AccountDBEntities()
            ' Include loads the contact, address and invoices in the same query, so the next line
            ' can read their fields; Single() throws unless exactly one account has key 1.
            Dim account As Accounts = ctx.Accounts.Include("Contacts").Include("Addresses").Include("Invoices").Where(Function(a) a.AccountId = 1).Single()
            Console.WriteLine("Account {0}: {1}, {2} {3}, {4}", account.AccountId, account.CompanyName, account.Contacts.FirstName, account.Contacts.LastName, account.Addresses.City)
            For Each invoice As Invoices In account.Invoices
                ' {1:d} prints the short date and {2:F2} two decimals, so the amount 49.5 prints
                ' as 49.50.
                Console.WriteLine("Invoice {0} of {1:d}: {2:F2}", invoice.InvoiceId, invoice.InvoiceDate, invoice.InvoiceAmount)
                ' Line items and transactions are not in the Include list, so each invoice's
                ' collections are fetched here with Load() before they are enumerated.
                invoice.LineItems.Load()
                invoice.Transactions.Load()
                For Each item As LineItems In invoice.LineItems
                    Console.WriteLine("  Line item {0}: {1:F2}", item.LineItemId, item.ItemPrice)
                Next
                For Each payment As Transactions In invoice.Transactions
                    Console.WriteLine("  Transaction {0}: {1}", payment.TransactionId, payment.Description)
                Next
            Next
        End Using
    End Sub
End Module
