Imports System.Reflection

' Versión de la parte; la del programa se compara con la que publica el servicio de distribución.
<Assembly: AssemblyVersion("1.0.0.0")>
<Assembly: AssemblyFileVersion("1.0.0.0")>
