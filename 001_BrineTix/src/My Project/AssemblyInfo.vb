' Die Tests (tests/BrineTix.Tests) starten das Programm im Prozess und brauchen die Friend-Mitglieder
' (My.Forms, Module Defines/Globals/Functions).
<Assembly: System.Runtime.CompilerServices.InternalsVisibleTo("BrineTix.Tests")>
