' Working replacement of the maker's MilaLia.Core utility library, which can't be had here: only
' the extension methods that the reports call, written from their callers.
Imports System.Drawing
Imports System.IO
Imports System.Runtime.CompilerServices

Namespace MilaLia.Core.Extensions
    Public Module Images
        ''' <summary>The image that the bytes hold; Nothing gives Nothing.</summary>
        <Extension>
        Public Function ToImage(bytes As Byte()) As Image
            If bytes Is Nothing Then Return Nothing
            ' Image.FromStream needs the stream for as long as the image lives.
            Return Image.FromStream(New MemoryStream(bytes))
        End Function
    End Module

    Public Module StringExt
        <Extension>
        Public Function NullOrWhiteSpace(text As String) As Boolean
            Return String.IsNullOrWhiteSpace(text)
        End Function

        <Extension>
        Public Function FormatWith(format As String, ParamArray args As Object()) As String
            Return String.Format(format, args)
        End Function
    End Module

    Public Module Dates
        <Extension>
        Public Function To_ddmmyyyy_ZeroPadded(value As Date) As String
            Return value.ToString("dd/MM/yyyy", Globalization.CultureInfo.InvariantCulture)
        End Function
    End Module
End Namespace

Namespace MilaLia.Core.Extensions.Collections
    Public Module Dictionaries
        ''' <summary>The value under the key, or Nothing where the key is absent.</summary>
        <Extension>
        Public Function [Try](Of TKey, TValue)(dictionary As IDictionary(Of TKey, TValue), key As TKey) As TValue
            Dim value As TValue = Nothing
            dictionary.TryGetValue(key, value)
            Return value
        End Function
    End Module
End Namespace
