''' <summary>
''' Builds an IDepartmentClinicConsernDataFinder for the integer department id it is passed.
''' </summary>
Public Interface IDepartmentClinicConsernDataFinderFactory
    Function CreateInstance(pDepartmentId As Integer) As IDepartmentClinicConsernDataFinder
End Interface
