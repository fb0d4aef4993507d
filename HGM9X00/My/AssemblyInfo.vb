' The program's name and version, as Help → About and the title show them (Application.ProductName,
' Application.ProductVersion); the version is the Visual Basic project's default.
<Assembly: System.Reflection.AssemblyTitle("HGM9X00")>
<Assembly: System.Reflection.AssemblyProduct("HGM9X00")>
<Assembly: System.Reflection.AssemblyVersion("1.0.0.0")>
<Assembly: System.Reflection.AssemblyFileVersion("1.0.0.0")>
