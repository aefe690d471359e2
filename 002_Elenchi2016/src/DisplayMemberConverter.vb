Imports System.ComponentModel
Imports System.Globalization
Imports System.Windows.Data
Imports Syncfusion.Data.Extensions

''' <summary>
''' Converter to convert item value of the comboboxcolumn into display member.
''' </summary>
Public Class DisplayMemberConverter
    Implements System.Windows.Data.IValueConverter

    ''' <summary>
    ''' Gets or sets the DisplayMember of the ComboboxCell.
    ''' </summary>
    Public Property DisplayMemberPath() As String
        Get
            Return m_DisplayMemberPath
        End Get
        Set(value As String)
            m_DisplayMemberPath = value
        End Set
    End Property


    ''' <summary>
    ''' Gets or sets the ValueMember of the ComboboxCell.
    ''' </summary>
    Public Property SelectedValuePath() As String
        Get
            Return m_SelectedValuePath
        End Get
        Set(value As String)
            m_SelectedValuePath = value
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the Datacontext of the ComboboxCell.
    ''' </summary>
    Public Property DataContext() As Object
        Get
            Return m_DataContext
        End Get
        Set(value As Object)
            m_DataContext = value
        End Set
    End Property


    'To store the Value of the ComboboxCell.DataContext
    Private m_DataContext As Object
    Private m_DisplayMemberPath As String
    Private m_SelectedValuePath As String


    ''' <summary>
    ''' Converts ItemValue To DisplayMember.
    ''' </summary>
    Public Function Convert(value As Object, targetType As Type, parameter As Object, culture As CultureInfo) As Object Implements System.Windows.Data.IValueConverter.Convert

        ' Shows a stored client key as a readable client field by searching the client table
        ' for the row whose SelectedValuePath property equals the value.
        Dim ItemValue As Object = value

        Dim ItemTemplateSource As IEnumerable = Nothing

        Dim DisplayMemberPath As String = Me.DisplayMemberPath
        Dim SelectedMemberPath As String = Me.SelectedValuePath

        'getting the Itemssource from the client table of the DataContext
        ItemTemplateSource = TryCast(Me.DataContext, GESTIONE_COMMESSEDataSet).CLIENTI

        'If value is null then returns as null
        If ItemValue Is Nothing Then
            Return Nothing
        End If

        Dim ItemDescriptor As PropertyDescriptorCollection = Nothing

        'If the ValueMember is not specfied then return the value
        If String.IsNullOrEmpty(SelectedMemberPath) Then

            'If DisplayMember is not specified then return the ItemValue
            If Not String.IsNullOrEmpty(DisplayMemberPath) Then
                ' With no value path, the display member is read off the value itself.
                Dim itemType As Type = ItemValue.[GetType]()

                ItemDescriptor = TypeDescriptor.GetProperties(itemType)
                Return ItemDescriptor.GetValue(ItemValue, DisplayMemberPath)
            Else
                Return ItemValue
            End If
        Else
            'If ItemSource is not a Enumerable then return null.
            If ItemTemplateSource Is Nothing Then
                Return Nothing
            End If


            Dim enumerator As System.Collections.IEnumerator = ItemTemplateSource.GetEnumerator()

            'Iterating through ItemTemplate Source
            While enumerator.MoveNext()
                Dim itemType As Type = enumerator.Current.[GetType]()

                'If ItemDescriptor is null then creating new instance.
                ItemDescriptor = If(ItemDescriptor, TypeDescriptor.GetProperties(itemType))

                'Comparing the ItemValue by the value of ValueMemberPath
                If ItemValue.Equals(DirectCast(ItemDescriptor.GetValue(enumerator.Current, SelectedMemberPath), [Object])) Then

                    If Not String.IsNullOrEmpty(DisplayMemberPath) Then
                        Return ItemDescriptor.GetValue(enumerator.Current, DisplayMemberPath)
                    Else
                        Return enumerator.Current
                    End If
                End If

            End While
            ' If no row matches, the cell shows empty. Each call scans the whole table.
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' The column is display only. Any binding that writes back through this converter throws.
    ''' </summary>
    Public Function ConvertBack(value As Object, targetType As Type, parameter As Object, culture As CultureInfo) As Object Implements System.Windows.Data.IValueConverter.ConvertBack
        Throw New NotImplementedException()
    End Function
End Class
