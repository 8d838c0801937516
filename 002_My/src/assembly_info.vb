Imports System.Reflection
Imports System.Runtime.InteropServices

' assembly general information is controlled by the following group of attributes
' change them to specify additional information related to the assembly
<Assembly: AssemblyTitle("Sediment Transport Estimator")>
<Assembly: AssemblyDescription("")>
<Assembly: AssemblyCompany("Universidad de Lorneza")>
<Assembly: AssemblyProduct("Sediment Transport Estimator")>
<Assembly: AssemblyCopyright("")>
<Assembly: AssemblyTrademark("")>
<Assembly: ComVisible(False)>
<Assembly: System.Runtime.CompilerServices.InternalsVisibleTo("Tests")>

<Assembly: AssemblyVersion("7.2.1.0")>
<Assembly: AssemblyFileVersion("7.2.1.0")>
