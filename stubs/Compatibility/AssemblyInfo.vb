' Stand-in for Microsoft.VisualBasic.Compatibility: assembly version.
' The reference-assembly pack lists a Microsoft.VisualBasic.Compatibility 10.0.0.0 of its own; the
' SDK keeps the higher version of two same-named references, so this stand-in must be above it.
<Assembly: System.Reflection.AssemblyVersion("10.1.0.0")>
