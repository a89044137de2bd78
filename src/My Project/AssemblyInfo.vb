Imports System.Reflection

<Assembly: AssemblyTitle("GarbeTo")>
<Assembly: AssemblyProduct("GarbeTo")>
<Assembly: AssemblyVersion("1.0.0.0")>
<Assembly: AssemblyFileVersion("1.0.0.0")>
<Assembly: Runtime.CompilerServices.InternalsVisibleTo("GarbeTo.Tests")>
