' The program's title, company, product and version, which My.Application.Info reads.

<Assembly: System.Reflection.AssemblyTitle("Zenrerix")>
<Assembly: System.Reflection.AssemblyCompany("Zenrerix")>
<Assembly: System.Reflection.AssemblyProduct("Zenrerix")>
<Assembly: System.Reflection.AssemblyVersion("1.0.0.0")>
