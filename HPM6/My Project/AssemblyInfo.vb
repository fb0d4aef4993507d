' The test project (tests/Tests.vbproj, assembly Tests) reaches the modules of this part.
<Assembly: System.Runtime.CompilerServices.InternalsVisibleTo("Tests")>
