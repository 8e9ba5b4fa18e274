''' <summary>
''' Holds one shared string-to-count map, which stays Nothing until some code assigns it.
''' </summary>
Friend Class LookupCache

    Friend Shared Counts As Dictionary(Of String, Integer)

End Class
