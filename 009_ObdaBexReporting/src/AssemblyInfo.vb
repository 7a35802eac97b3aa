' The tests reach the designer window, the data definition dialog and the picker, which are Friend.
<Assembly: Runtime.CompilerServices.InternalsVisibleTo("ObdaBex.Reporting.Tests")>
