Imports System.Reflection

<Assembly: AssemblyTitle("Collec")>
<Assembly: AssemblyProduct("Collec")>

' 1.40 : la version que nomme la clé PREMLANCV1.40
<Assembly: AssemblyVersion("1.40.0.0")>
<Assembly: AssemblyFileVersion("1.40.0.0")>

<Assembly: Runtime.CompilerServices.InternalsVisibleTo("Collec.Tests")>
