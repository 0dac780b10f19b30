' Stand-in for Microsoft.VisualBasic.Compatibility: its version. The .NET Framework reference
' assemblies hold an assembly of the same name (version 10.0.0.0); the build keeps the higher version,
' so this stand-in is numbered just above it and is the one the projects compile against and load.
<Assembly: System.Reflection.AssemblyVersion("10.0.0.1")>
<Assembly: System.Reflection.AssemblyFileVersion("10.0.0.1")>
