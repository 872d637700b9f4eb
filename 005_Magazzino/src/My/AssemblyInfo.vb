Imports System.Reflection

<Assembly: AssemblyTitle("Gestione Magazzino")>
<Assembly: AssemblyDescription("Gestione di magazzino, fatturazione e sito web")>
<Assembly: AssemblyCompany("Zalnorel")>
<Assembly: AssemblyProduct("Gestione Magazzino")>
<Assembly: AssemblyCopyright("Copyright © Zalnorel")>
<Assembly: AssemblyVersion("1.0.0.0")>
<Assembly: AssemblyFileVersion("1.0.0.0")>
