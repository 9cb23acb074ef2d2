' The test project reaches the designer's Friend controls.
<Assembly: System.Runtime.CompilerServices.InternalsVisibleTo("Tests001")>
