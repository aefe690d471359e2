' Stand-in for Syncfusion.Data, a paid library that no registry serves here. It holds only the
' members that ComparaClienName and DisplayMemberConverter use.
Imports System.ComponentModel
Imports System.Runtime.CompilerServices

Namespace Syncfusion.Data

    ''' <summary>A group of records in a grid; Key is the value the records share.</summary>
    Public Class Group
        Public Property Key As Object
    End Class

    ''' <summary>A comparer that knows the direction of its sort.</summary>
    Public Interface ISortDirection
        Property SortDirection As ListSortDirection
    End Interface

End Namespace

Namespace Syncfusion.Data.Extensions

    Public Module PropertyDescriptorExtensions

        ''' <summary>Reads the property named propertyName of component.</summary>
        <Extension()>
        Public Function GetValue(descriptors As PropertyDescriptorCollection, component As Object, propertyName As String) As Object
            Dim descriptor As PropertyDescriptor = descriptors.Find(propertyName, False)
            If descriptor Is Nothing Then Return Nothing
            Return descriptor.GetValue(component)
        End Function

    End Module

End Namespace
