Imports System.Collections.Generic
Imports System.Linq

Friend Module HostingDiagnosticEnumerableExtensions
    Public Function TakeLastCompat(Of T)(source As IEnumerable(Of T), count As Int32) As IEnumerable(Of T)
        ' Copies the whole sequence into a list, enumerating the source once, so its length is
        ' known before choosing where to start.
        Dim materialized As List(Of T) = source.ToList()
        ' With five items, a count of 2 skips 3, a count of 9 skips 0 and returns all five, and a
        ' count of -1 skips 5 and returns nothing.
        Dim skipCount As Int32 = Math.Max(0, materialized.Count - Math.Max(0, count))
        Return materialized.Skip(skipCount)
    End Function
End Module
