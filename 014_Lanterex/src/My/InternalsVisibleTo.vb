' Lets the licensing tests (tests/Licensing.Tests) reach the Friend dialogs' controls and PartitaIva.
<Assembly: System.Runtime.CompilerServices.InternalsVisibleTo("Licensing.Tests")>
