' The tests of 005 (tests/Centry.Tests) reach Centry's modules and forms, which are Friend.
<Assembly: System.Runtime.CompilerServices.InternalsVisibleTo("Centry.Tests")>
