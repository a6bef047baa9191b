' The tests in tests/DorbeNia.Tests call the Friend services the tool windows use.
<Assembly: Runtime.CompilerServices.InternalsVisibleTo("DorbeNia.Tests")>
