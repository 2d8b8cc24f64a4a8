' Stand-in for the maker's ConvenientLib (image/byte conversions, filling objects from a data reader).
Imports System.IO
Imports System.Runtime.CompilerServices

Namespace ConvenientLib.Common
    Public Module Extensions
        <Extension>
        Public Function ToBitmap(bytes As Byte()) As Bitmap
            Using ms As New MemoryStream(bytes), img = Image.FromStream(ms)
                Return New Bitmap(img)
            End Using
        End Function

        <Extension>
        Public Function ToBytes(img As Image) As Byte()
            Using ms As New MemoryStream
                img.Save(ms, Imaging.ImageFormat.Png)
                Return ms.ToArray()
            End Using
        End Function
    End Module
End Namespace

Namespace ConvenientLib.Common.Sqls
    Public Class DataReaderEx
        ''' <summary>Sets each property of target whose column (its Column attribute's Name, else its own name) the reader has.</summary>
        Public Shared Sub SetProperties(Of T)(target As T, reader As IDataRecord)
            Dim cols = Enumerable.Range(0, reader.FieldCount).ToDictionary(Function(i) reader.GetName(i), Function(i) i, StringComparer.OrdinalIgnoreCase)
            For Each p In GetType(T).GetProperties().Where(Function(x) x.CanWrite)
                Dim attr = p.GetCustomAttributes(True).FirstOrDefault(Function(a) a.GetType().Name = "ColumnAttribute")
                Dim name = If(CStr(attr?.GetType().GetProperty("Name")?.GetValue(attr)), p.Name)
                Dim i As Integer
                If Not cols.TryGetValue(name, i) OrElse reader.IsDBNull(i) Then Continue For
                Dim type = If(Nullable.GetUnderlyingType(p.PropertyType), p.PropertyType)
                Dim v = reader.GetValue(i)
                p.SetValue(target, If(type.IsInstanceOfType(v), v, Convert.ChangeType(v, type)))
            Next
        End Sub
    End Class
End Namespace
