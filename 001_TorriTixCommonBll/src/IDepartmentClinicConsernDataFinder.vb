' Read-only bundle of department data: an IAddress, an IContactInformation, opening hours and an
' external name as strings, a sender MailAddress, and an IPrintedStamp. Instances are built by
' IDepartmentClinicConsernDataFinderFactory.CreateInstance from a department id.
Imports System.Net.Mail
Imports System.Windows.Forms
Imports DevTypes = TorriTix.Common.DevTypes
''' <summary>
''' Interface for accessing department clinican concern data.
''' </summary>
Public Interface IDepartmentClinicConsernDataFinder
    ReadOnly Property Address() As IAddress
    ReadOnly Property ContactInformation() As IContactInformation
    ReadOnly Property OpeningHours() As String
    ReadOnly Property ExternalName() As String
    ReadOnly Property SenderEmailAddress() As MailAddress
    ReadOnly Property PrintedStamp() As IPrintedStamp
End Interface
