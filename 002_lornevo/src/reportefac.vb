''' <summary>
''' Empty class visible only within its assembly, with no members.
''' </summary>
Friend Class reportefac

End Class
