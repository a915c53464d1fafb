Imports System.Runtime.CompilerServices

' The tests (tests/tests.vbproj) drive the program's modules and forms, which are Friend.
<Assembly: InternalsVisibleTo("tests")>
