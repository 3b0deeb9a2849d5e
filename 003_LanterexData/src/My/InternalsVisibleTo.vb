' Lets the import tests (tests/DataImport.Tests) reach the Friend import classes and the form's controls.
<Assembly: System.Runtime.CompilerServices.InternalsVisibleTo("DataImport.Tests")>
