' The tests reach the dialogs' Friend members (licence field, buttons) as the project's own code does.
<Assembly: System.Runtime.CompilerServices.InternalsVisibleTo("ObdaBex.Licensing.Tests")>
