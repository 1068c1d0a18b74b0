''' <summary>
''' The first screen of the demo: it names the samples that the links on the left open.
''' </summary>
Public Class Overview

End Class
