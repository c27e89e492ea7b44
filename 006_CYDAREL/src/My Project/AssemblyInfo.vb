' The suite's tests drive the launcher's forms, which are Friend.
<Assembly: System.Runtime.CompilerServices.InternalsVisibleTo("Suite.Tests")>
