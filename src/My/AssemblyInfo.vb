Imports System.Reflection
Imports System.Runtime.InteropServices

<Assembly: AssemblyTitle("RenvaTro")> 
<Assembly: AssemblyDescription("Medical and dental scheme administration: members, providers, tariffs, claims, pre-authorisations, rules and reports.")> 
<Assembly: AssemblyCompany("RenvaTro")> 
<Assembly: AssemblyProduct("RenvaTro")> 
<Assembly: AssemblyCopyright("Copyright © RenvaTro")> 
<Assembly: ComVisible(False)>
<Assembly: AssemblyVersion("1.0.0.0")> 
<Assembly: AssemblyFileVersion("1.0.0.0")> 
<Assembly: System.Runtime.CompilerServices.InternalsVisibleTo("RenvaTro.Tests")>
