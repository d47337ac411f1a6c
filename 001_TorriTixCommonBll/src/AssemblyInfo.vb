Imports System.Reflection

' Version information for the assembly is provided by the following four 
' values:

' The assembly version has the format "{Major}.{Minor}.{Build}.{Revision}".
' The form "{Major}.{Minor}.*" runs automatically increasing Build and 
' Revision numbers, even between compilations. 
<Assembly: AssemblyVersion("4.30.0.0")>
