''' <summary>
''' Merge-code keys, grouped under regions naming BllExtensionMethods and ResBllDic. No values are
''' given explicitly, so each member is numbered in declaration order from zero regardless of
''' region. For example, CurrentDate is 0 and OrganizationNumber is 16. Reordering members therefore
''' changes their numbers.
''' </summary>
Public Enum MergeCodeResKeys

#Region " Using BllExtensionMethods "

#Region " Common "

  CurrentDate
  CustomerAddress
  CustomerName
  NumberOfPages
  PageNumber
  Signature
  UserInput

#End Region

#Region " Clinic "

  ClinicAddress
  ClinicOpeningHours
  ClinicContactInfo
  ClinicCustomerPaymentAccount

#End Region

#Region " Department "

  DepartmentAddress
  DepartmentOpeningHours
  DepartmentContactInfo

#End Region

#Region " CurrentUser "

  CurrentUser

#End Region

#Region " Report "

  ReportTitle

#End Region

#End Region

#Region " Using ResBllDic "

  OrganizationNumber

#Region " Animal "

  AnimalBreed
  AnimalBorn
  AnimalGender
  AnimalWeight
  AnimalIDNumber
  AnimalColor

#End Region

#End Region

End Enum
