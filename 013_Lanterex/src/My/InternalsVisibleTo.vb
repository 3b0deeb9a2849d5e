' Lets the import tests (tests/Import.Tests) reach the Friend engine state, settings and workers.
<Assembly: System.Runtime.CompilerServices.InternalsVisibleTo("Import.Tests")>
