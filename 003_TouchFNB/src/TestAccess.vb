' The test project drives the sales screen through its own members, which Visual Basic makes Friend
' (designer controls, My.Settings, the login's connection string).
<Assembly: System.Runtime.CompilerServices.InternalsVisibleTo("TouchFNB.Tests")>
