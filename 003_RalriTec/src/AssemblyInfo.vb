Imports System.Reflection
Imports System.Runtime.InteropServices

' General Information about an assembly is controlled through the following
' set of attributes. Change these attribute values to modify the information
' associated with an assembly.

' Review the values of the assembly attributes

<Assembly: AssemblyTitle("RalriTec")> 
<Assembly: AssemblyDescription("RalriTec Toolkit")> 
<Assembly: AssemblyCompany("Syvelio Software Limited")> 
<Assembly: AssemblyProduct("RalriTec")> 
<Assembly: AssemblyCopyright("Copyright © 2008-14")> 
<Assembly: AssemblyTrademark("")> 

<Assembly: ComVisible(False)>

'The following GUID is for the ID of the typelib if this project is exposed to COM
<Assembly: Guid("918d9b7c-054d-4e76-9321-da736a871f02")> 

' Version information for an assembly consists of the following four values:
'
'      Major Version
'      Minor Version 
'      Build Number
'      Revision
'
' You can specify all the values or you can default the Build and Revision Numbers 
' by using the '*' as shown below:

<Assembly: AssemblyVersion("1.0.0.3")> 
<Assembly: AssemblyFileVersion("1.0.0.3")> 
