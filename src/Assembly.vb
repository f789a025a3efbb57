Imports System.Reflection
Imports System.Runtime.InteropServices

' Allgemeine Informationen über eine Assembly werden über die folgenden
' Attribute gesteuert. Ändern Sie diese Attributwerte, um die Informationen zu ändern,
' die einer Assembly zugeordnet sind.

' Überprüfen Sie die Werte der Assemblyattribute

<Assembly: AssemblyTitle("Eurojackpot3000")> 
<Assembly: AssemblyDescription("Eurojackpot Optimierer")> 
<Assembly: AssemblyCompany("Beispiel Software")> 
<Assembly: AssemblyProduct("Eurojackpot3000")> 
<Assembly: AssemblyCopyright("Copyright © Beispiel Software")> 
<Assembly: AssemblyTrademark("")> 

<Assembly: ComVisible(False)>
<Assembly: Runtime.CompilerServices.InternalsVisibleTo("Eurojackpot3000.Tests")>

'Die folgende GUID bestimmt die ID der Typbibliothek, wenn dieses Projekt für COM verfügbar gemacht wird
<Assembly: Guid("bc61816f-54aa-4348-91ed-56d7d4c700f9")> 

' Versionsinformationen für eine Assembly bestehen aus den folgenden vier Werten:
'
'      Hauptversion
'      Nebenversion 
'      Buildnummer
'      Revision

<Assembly: AssemblyVersion("1.2.0.0")> 
<Assembly: AssemblyFileVersion("1.2.0.1")> 
