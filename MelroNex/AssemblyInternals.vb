' The test project reaches the program's Friend forms, settings and database.
<Assembly: System.Runtime.CompilerServices.InternalsVisibleTo("MelroNex.Tests")>
