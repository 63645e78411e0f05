<Assembly: System.Reflection.AssemblyTitle("CU2026")>
<Assembly: System.Reflection.AssemblyDescription("Certificazione Unica 2026")>
<Assembly: System.Reflection.AssemblyProduct("CU2026")>
<Assembly: System.Reflection.AssemblyVersion("1.0.0.0")>
<Assembly: System.Reflection.AssemblyFileVersion("1.0.0.0")>
<Assembly: System.Runtime.CompilerServices.InternalsVisibleTo("CU2026.Tests")>
