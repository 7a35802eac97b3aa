' The tests reach the project's Friend parts (state maps, the number entry dialog, the controls' parts).
<Assembly: System.Runtime.CompilerServices.InternalsVisibleTo("ObdaBex.VoIP.Tests")>
