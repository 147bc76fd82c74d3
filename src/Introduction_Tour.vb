''' <summary>
''' Empty form class; the tests only open it and check that it becomes visible.
''' </summary>
Public Class Introduction_Tour

End Class
