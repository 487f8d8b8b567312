' Stand-in for s2industries.ZUGFeRD's InvoiceDescriptor: collects an invoice and saves it as UN/CEFACT CII XRechnung XML.
Imports System.Globalization
Imports System.Xml.Linq
Imports <xmlns:rsm="urn:un:unece:uncefact:data:standard:CrossIndustryInvoice:100">
Imports <xmlns:ram="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100">
Imports <xmlns:qdt="urn:un:unece:uncefact:data:standard:QualifiedDataType:100">
Imports <xmlns:udt="urn:un:unece:uncefact:data:standard:UnqualifiedDataType:100">

Namespace s2industries.ZUGFeRD
    Public Class Contact
        Public Property Name As String
        Public Property PhoneNo As String
        Public Property EmailAddress As String
    End Class

    Public Class BankAccount
        Public Property IBAN As String
        Public Property BIC As String
        Public Property Name As String
    End Class

    Public Class PaymentMeans
        Public Property TypeCode As PaymentMeansTypeCodes
        Public Property Information As String
    End Class

    Public Class PaymentTerms
        Public Property Description As String
        Public Property DueDate As Date?
    End Class

    Public Class Tax
        Public Property TypeCode As TaxTypes
        Public Property CategoryCode As TaxCategoryCodes
        Public Property Percent As Decimal
        Public Property BasisAmount As Decimal
        Public ReadOnly Property TaxAmount As Decimal
            Get
                Return Math.Round(BasisAmount * Percent / 100D, 2, MidpointRounding.AwayFromZero)
            End Get
        End Property
    End Class

    Public Class InvoiceDescriptor
        Private Class Party
            Public Name, Postcode, City, Street, ID, Address As String, Country As CountryCodes, Scheme As ElectronicAddressSchemeIdentifiers
            Public TaxRegistrations As New List(Of KeyValuePair(Of TaxRegistrationSchemeID, String))
        End Class

        Private Class LineItem
            Public Name, Description As String, UnitCode As QuantityCodes, UnitQuantity, GrossUnitPrice, NetUnitPrice, LineTotal As Decimal?
            Public BilledQuantity, Percent As Decimal, TaxType As TaxTypes, Category As TaxCategoryCodes
        End Class

        Public Property InvoiceNo As String
        Public Property InvoiceDate As Date
        Public Property Currency As CurrencyCodes
        Public Property Type As InvoiceType
        Public Property BusinessProcess As String
        Public Property ReferenceOrderNo As String
        Public Property SellerContact As Contact
        Public Property PaymentMeans As PaymentMeans
        Public Property PaymentTerms As PaymentTerms
        Public ReadOnly Property CreditorBankAccounts As New List(Of BankAccount)
        Public ReadOnly Property Taxes As New List(Of Tax)
        ''' <summary>
        ''' Seller, buyer and line items stay private here, unlike the real InvoiceDescriptor, which
        ''' exposes them as public properties such as Seller, Buyer and TradeLineItems.
        ''' </summary>
        Private seller As New Party, buyer As New Party, lines As New List(Of LineItem)
        Private lineTotal, chargeTotal, allowanceTotal, taxBasis, taxTotal, grandTotal, prepaid, duePayable As Decimal, rounding As Decimal?

        Public Shared Function CreateInvoice(invoiceNo As String, invoiceDate As Date, currency As CurrencyCodes) As InvoiceDescriptor
            Return New InvoiceDescriptor With {.InvoiceNo = invoiceNo, .InvoiceDate = invoiceDate, .Currency = currency}
        End Function

        ''' <summary>
        ''' globalID and legalOrganization are accepted but dropped, so neither reaches the XML,
        ''' while the real library stores them on the seller party and writes them out.
        ''' </summary>
        Public Sub SetSeller(name As String, postcode As String, city As String, street As String, country As CountryCodes, id As String, globalID As Object, legalOrganization As Object)
            SetParty(seller, name, postcode, city, street, country, id)
        End Sub

        ''' <summary>
        ''' globalID is dropped for the buyer as well, unlike the real library, which keeps it on
        ''' the buyer party.
        ''' </summary>
        Public Sub SetBuyer(name As String, postcode As String, city As String, street As String, country As CountryCodes, id As String, globalID As Object)
            SetParty(buyer, name, postcode, city, street, country, id)
        End Sub

        Private Shared Sub SetParty(p As Party, name As String, postcode As String, city As String, street As String, country As CountryCodes, id As String)
            p.Name = name : p.Postcode = postcode : p.City = city : p.Street = street : p.Country = country : p.ID = id
        End Sub

        Public Sub AddSellerTaxRegistration(no As String, schemeID As TaxRegistrationSchemeID)
            seller.TaxRegistrations.Add(New KeyValuePair(Of TaxRegistrationSchemeID, String)(schemeID, no))
        End Sub

        Public Sub SetSellerElectronicAddress(address As String, scheme As ElectronicAddressSchemeIdentifiers)
            seller.Address = address : seller.Scheme = scheme
        End Sub

        Public Sub SetBuyerElectronicAddress(address As String, scheme As ElectronicAddressSchemeIdentifiers)
            buyer.Address = address : buyer.Scheme = scheme
        End Sub

        ''' <summary>
        ''' This is a Sub here, whereas the real AddTradeLineItem returns the line item it creates,
        ''' so callers of this stub cannot set further fields on a line after adding it.
        ''' </summary>
        Public Sub AddTradeLineItem(name As String, description As String, unitCode As QuantityCodes, unitQuantity As Decimal?, grossUnitPrice As Decimal?, netUnitPrice As Decimal?, billedQuantity As Decimal, lineTotalAmount As Decimal?, taxType As TaxTypes, categoryCode As TaxCategoryCodes, taxPercent As Decimal)
            lines.Add(New LineItem With {.Name = name, .Description = description, .UnitCode = unitCode, .UnitQuantity = unitQuantity, .GrossUnitPrice = grossUnitPrice, .NetUnitPrice = netUnitPrice,
                      .BilledQuantity = billedQuantity, .LineTotal = If(lineTotalAmount, netUnitPrice.GetValueOrDefault * billedQuantity), .TaxType = taxType, .Category = categoryCode, .Percent = taxPercent})
        End Sub

        Public Sub SetTotals(lineTotalAmount As Decimal, chargeTotalAmount As Decimal, allowanceTotalAmount As Decimal, taxBasisAmount As Decimal, taxTotalAmount As Decimal,
                             grandTotalAmount As Decimal, totalPrepaidAmount As Decimal, duePayableAmount As Decimal, roundingAmount As Decimal?)
            lineTotal = lineTotalAmount : chargeTotal = chargeTotalAmount : allowanceTotal = allowanceTotalAmount : taxBasis = taxBasisAmount : taxTotal = taxTotalAmount
            grandTotal = grandTotalAmount : prepaid = totalPrepaidAmount : duePayable = duePayableAmount : rounding = roundingAmount
        End Sub

        ''' <summary>
        ''' version and profile are ignored: this stub always writes CII XML with the fixed
        ''' XRechnung 3.0 guideline ID, whereas the real Save picks the guideline ID and the
        ''' elements written from these arguments.
        ''' </summary>
        Public Sub Save(path As String, version As ZUGFeRDVersion, profile As Profile)
            Dim doc = <?xml version="1.0" encoding="UTF-8"?>
                      <rsm:CrossIndustryInvoice>
                          <rsm:ExchangedDocumentContext>
                              <%= If(String.IsNullOrEmpty(BusinessProcess), Nothing, <ram:BusinessProcessSpecifiedDocumentContextParameter><ram:ID><%= BusinessProcess %></ram:ID></ram:BusinessProcessSpecifiedDocumentContextParameter>) %>
                              <ram:GuidelineSpecifiedDocumentContextParameter>
                                  <ram:ID>urn:cen.eu:en16931:2017#compliant#urn:xeinkauf.de:kosit:xrechnung_3.0</ram:ID>
                              </ram:GuidelineSpecifiedDocumentContextParameter>
                          </rsm:ExchangedDocumentContext>
                          <rsm:ExchangedDocument>
                              <ram:ID><%= InvoiceNo %></ram:ID>
                              <ram:TypeCode><%= CInt(Type) %></ram:TypeCode>
                              <ram:IssueDateTime><%= Datum(InvoiceDate) %></ram:IssueDateTime>
                          </rsm:ExchangedDocument>
                          <rsm:SupplyChainTradeTransaction>
                              <%= From l In lines Select
                                  <ram:IncludedSupplyChainTradeLineItem>
                                      <ram:AssociatedDocumentLineDocument><ram:LineID><%= lines.IndexOf(l) + 1 %></ram:LineID></ram:AssociatedDocumentLineDocument>
                                      <ram:SpecifiedTradeProduct><%= T("Name", l.Name) %><%= T("Description", l.Description) %></ram:SpecifiedTradeProduct>
                                      <ram:SpecifiedLineTradeAgreement>
                                          <%= Preis("GrossPriceProductTradePrice", l.GrossUnitPrice, l) %>
                                          <%= Preis("NetPriceProductTradePrice", l.NetUnitPrice, l) %>
                                      </ram:SpecifiedLineTradeAgreement>
                                      <ram:SpecifiedLineTradeDelivery><ram:BilledQuantity unitCode=<%= l.UnitCode.ToString %>><%= Zahl(l.BilledQuantity, "0.00##") %></ram:BilledQuantity></ram:SpecifiedLineTradeDelivery>
                                      <ram:SpecifiedLineTradeSettlement>
                                          <ram:ApplicableTradeTax>
                                              <ram:TypeCode><%= l.TaxType.ToString %></ram:TypeCode>
                                              <ram:CategoryCode><%= l.Category.ToString %></ram:CategoryCode>
                                              <ram:RateApplicablePercent><%= Zahl(l.Percent) %></ram:RateApplicablePercent>
                                          </ram:ApplicableTradeTax>
                                          <ram:SpecifiedTradeSettlementLineMonetarySummation><ram:LineTotalAmount><%= Zahl(l.LineTotal.Value) %></ram:LineTotalAmount></ram:SpecifiedTradeSettlementLineMonetarySummation>
                                      </ram:SpecifiedLineTradeSettlement>
                                  </ram:IncludedSupplyChainTradeLineItem> %>
                              <ram:ApplicableHeaderTradeAgreement>
                                  <%= T("BuyerReference", ReferenceOrderNo) %>
                                  <%= Partei("SellerTradeParty", seller, SellerContact) %>
                                  <%= Partei("BuyerTradeParty", buyer, Nothing) %>
                              </ram:ApplicableHeaderTradeAgreement>
                              <ram:ApplicableHeaderTradeDelivery/>
                              <ram:ApplicableHeaderTradeSettlement>
                                  <ram:InvoiceCurrencyCode><%= Currency.ToString %></ram:InvoiceCurrencyCode>
                                  <%= From k In CreditorBankAccounts.DefaultIfEmpty() Where PaymentMeans IsNot Nothing Select
                                      <ram:SpecifiedTradeSettlementPaymentMeans>
                                          <ram:TypeCode><%= CInt(PaymentMeans.TypeCode) %></ram:TypeCode>
                                          <%= T("Information", PaymentMeans.Information) %>
                                          <%= If(k Is Nothing, Nothing, <ram:PayeePartyCreditorFinancialAccount><%= T("IBANID", k.IBAN) %><%= T("AccountName", k.Name) %></ram:PayeePartyCreditorFinancialAccount>) %>
                                          <%= If(String.IsNullOrEmpty(k?.BIC), Nothing, <ram:PayeeSpecifiedCreditorFinancialInstitution><ram:BICID><%= k.BIC %></ram:BICID></ram:PayeeSpecifiedCreditorFinancialInstitution>) %>
                                      </ram:SpecifiedTradeSettlementPaymentMeans> %>
                                  <%= From s In Taxes Select
                                      <ram:ApplicableTradeTax>
                                          <ram:CalculatedAmount><%= Zahl(s.TaxAmount) %></ram:CalculatedAmount>
                                          <ram:TypeCode><%= s.TypeCode.ToString %></ram:TypeCode>
                                          <ram:BasisAmount><%= Zahl(s.BasisAmount) %></ram:BasisAmount>
                                          <ram:CategoryCode><%= s.CategoryCode.ToString %></ram:CategoryCode>
                                          <ram:RateApplicablePercent><%= Zahl(s.Percent) %></ram:RateApplicablePercent>
                                      </ram:ApplicableTradeTax> %>
                                  <%= If(PaymentTerms Is Nothing, Nothing,
                                      <ram:SpecifiedTradePaymentTerms>
                                          <%= T("Description", PaymentTerms.Description) %>
                                          <%= If(PaymentTerms.DueDate.HasValue, <ram:DueDateDateTime><%= Datum(PaymentTerms.DueDate.Value) %></ram:DueDateDateTime>, Nothing) %>
                                      </ram:SpecifiedTradePaymentTerms>) %>
                                  <ram:SpecifiedTradeSettlementHeaderMonetarySummation>
                                      <ram:LineTotalAmount><%= Zahl(lineTotal) %></ram:LineTotalAmount>
                                      <ram:ChargeTotalAmount><%= Zahl(chargeTotal) %></ram:ChargeTotalAmount>
                                      <ram:AllowanceTotalAmount><%= Zahl(allowanceTotal) %></ram:AllowanceTotalAmount>
                                      <ram:TaxBasisTotalAmount><%= Zahl(taxBasis) %></ram:TaxBasisTotalAmount>
                                      <ram:TaxTotalAmount currencyID=<%= Currency.ToString %>><%= Zahl(taxTotal) %></ram:TaxTotalAmount>
                                      <%= If(rounding.HasValue, <ram:RoundingAmount><%= Zahl(rounding.Value) %></ram:RoundingAmount>, Nothing) %>
                                      <ram:GrandTotalAmount><%= Zahl(grandTotal) %></ram:GrandTotalAmount>
                                      <ram:TotalPrepaidAmount><%= Zahl(prepaid) %></ram:TotalPrepaidAmount>
                                      <ram:DuePayableAmount><%= Zahl(duePayable) %></ram:DuePayableAmount>
                                  </ram:SpecifiedTradeSettlementHeaderMonetarySummation>
                              </ram:ApplicableHeaderTradeSettlement>
                          </rsm:SupplyChainTradeTransaction>
                      </rsm:CrossIndustryInvoice>
            doc.Root.Add(New XAttribute(XNamespace.Xmlns + "qdt", GetXmlNamespace(qdt).NamespaceName))
            doc.Root.Descendants.Attributes.Where(Function(a) a.IsNamespaceDeclaration).Remove()
            doc.Save(path)
        End Sub

        Private Shared Function T(name As String, value As String) As XElement
            Return If(String.IsNullOrEmpty(value), Nothing, New XElement(GetXmlNamespace(ram) + name, value))
        End Function

        Private Shared Function Zahl(d As Decimal, Optional format As String = "0.00") As String
            Return Math.Round(d, 4, MidpointRounding.AwayFromZero).ToString(format, CultureInfo.InvariantCulture)
        End Function

        Private Shared Function Datum(d As Date) As XElement
            Return <udt:DateTimeString format="102"><%= d.ToString("yyyyMMdd", CultureInfo.InvariantCulture) %></udt:DateTimeString>
        End Function

        Private Shared Function Preis(name As String, betrag As Decimal?, l As LineItem) As XElement
            If Not betrag.HasValue Then Return Nothing
            Return New XElement(GetXmlNamespace(ram) + name, <ram:ChargeAmount><%= Zahl(betrag.Value, "0.00##") %></ram:ChargeAmount>,
                                If(l.UnitQuantity.HasValue, <ram:BasisQuantity unitCode=<%= l.UnitCode.ToString %>><%= Zahl(l.UnitQuantity.Value, "0.00##") %></ram:BasisQuantity>, Nothing))
        End Function

        Private Shared Function Partei(name As String, p As Party, c As Contact) As XElement
            Return New XElement(GetXmlNamespace(ram) + name, T("ID", p.ID), T("Name", p.Name),
                If(c Is Nothing, Nothing,
                    <ram:DefinedTradeContact>
                        <%= T("PersonName", c.Name) %>
                        <%= If(String.IsNullOrEmpty(c.PhoneNo), Nothing, <ram:TelephoneUniversalCommunication><ram:CompleteNumber><%= c.PhoneNo %></ram:CompleteNumber></ram:TelephoneUniversalCommunication>) %>
                        <%= If(String.IsNullOrEmpty(c.EmailAddress), Nothing, <ram:EmailURIUniversalCommunication><ram:URIID><%= c.EmailAddress %></ram:URIID></ram:EmailURIUniversalCommunication>) %>
                    </ram:DefinedTradeContact>),
                <ram:PostalTradeAddress>
                    <%= T("PostcodeCode", p.Postcode) %>
                    <%= T("LineOne", p.Street) %>
                    <%= T("CityName", p.City) %>
                    <ram:CountryID><%= p.Country.ToString.TrimEnd("_"c) %></ram:CountryID>
                </ram:PostalTradeAddress>,
                If(String.IsNullOrEmpty(p.Address), Nothing, <ram:URIUniversalCommunication><ram:URIID schemeID=<%= p.Scheme.ToString %>><%= p.Address %></ram:URIID></ram:URIUniversalCommunication>),
                From r In p.TaxRegistrations Select <ram:SpecifiedTaxRegistration><ram:ID schemeID=<%= r.Key.ToString %>><%= r.Value %></ram:ID></ram:SpecifiedTaxRegistration>)
        End Function
    End Class
End Namespace
