' Control contract with four read-write Int32 ids that raises two parameterless events, Updated
' and CloseMe.
Option Explicit On
Option Strict On
Imports DevTypes = TorriTix.Common.DevTypes
Public Interface IMedicalRecordControl

    Property MedicalRecordId() As Int32
    Property AttachmentTypeId() As Int32
    Property RecordId() As Int32
    Property NodeId() As Int32

    Event Updated()
    Event CloseMe()
End Interface
