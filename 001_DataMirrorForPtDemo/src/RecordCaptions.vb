''' <summary>
''' Captions that the record classes return for coded values: Vendors.Type1099Description (AR2 to
''' AR4), TaxTable.GovernmentDescription (cpm/ca captions) and Ticket's billing status and billing
''' type descriptions (CylaliaRes). Each text is the one its name says; AR2 to AR4 name none, so
''' they hold the 1099 form kinds that follow "1099 MISC" in Type1099Description.
''' </summary>
Module RecordCaptions
    Friend Const AR2 As String = "1099 INT"
    Friend Const AR3 As String = "1099 DIV"
    Friend Const AR4 As String = "1099 NEC"
    Friend Const cpmCityTaxOrCounty As String = "City or County Tax"
    Friend Const cpmStateTax As String = "State Tax"
    Friend Const caCaptionFederalTax As String = "Federal Tax"
End Module

Friend Class CylaliaRes
    Friend Const com_payroll_co_BillingStatusRecorded As String = "Recorded"
    Friend Const com_payroll_co_BillingStatusDispatched As String = "Dispatched"
    Friend Const com_payroll_co_BillingStatusProcessed As String = "Processed"
    Friend Const com_payroll_co_BillingStatusInvoiced As String = "Invoiced"
    Friend Const com_payroll_co_BillingTypeNone As String = "None"
    Friend Const com_payroll_co_BillingTypeHourly As String = "Hourly"
    Friend Const com_payroll_co_BillingTypeDaily As String = "Daily"
    Friend Const com_payroll_co_BillingTypeLumpsum As String = "Lump Sum"
End Class
