' Holds ReportDataDefinitionItem objects in a typed list built on CollectionBase. It is marked for
' data contract serialization as ReportData with each entry named Item. Clone produces a new list
' that shares the same item objects.
Imports System.Runtime.Serialization
<Serializable()> <CollectionDataContract(Name:="ReportData", ItemName:="Item")> <KnownType(GetType(ReportDataDefinitionItem))> Public Class ReportDataDefinitionCollection
    Inherits CollectionBase
    Implements ICloneable

    ''' <summary>
    ''' DirectCast is used because the base list stores Object, and an index outside zero to Count
    ''' minus one throws ArgumentOutOfRangeException.
    ''' </summary>
    Default Public Overloads ReadOnly Property Item(ByVal Index As Integer) As ReportDataDefinitionItem
        Get
            Return DirectCast(MyBase.List(Index), ReportDataDefinitionItem)
        End Get
    End Property


    ''' <summary>
    ''' Matching goes through Equals, which the item class does not override, so only the same
    ''' instance counts as contained and a separate item with equal fields does not.
    ''' </summary>
    Public Overloads Function Contains(ByVal DataDefinitionItem As ReportDataDefinitionItem) As Boolean
        Return MyBase.List.Contains(DataDefinitionItem)
    End Function

    ''' <summary>
    ''' Returns the zero-based position of the new entry, and adding Nothing throws
    ''' ArgumentNullException from the base class validation.
    ''' </summary>
    Public Overloads Function Add(ByVal DataDefinitionItem As ReportDataDefinitionItem) As Integer
        Return MyBase.List.Add(DataDefinitionItem)
    End Function

    ''' <summary>
    ''' Removal goes through CollectionBase's IList.Remove, which throws ArgumentException when the
    ''' instance is not in the list.
    ''' </summary>
    Public Overloads Sub Remove(ByVal DataDefinitionItem As ReportDataDefinitionItem)
        MyBase.List.Remove(DataDefinitionItem)
    End Sub

    ''' <summary>
    ''' The copy is shallow, because each item reference is added to the new list as is. Editing an
    ''' item through the clone therefore also changes it in the original, while adding or removing
    ''' entries affects only one list.
    ''' </summary>
    Public Function Clone() As Object Implements ICloneable.Clone
        Dim ReportDataDefinitionCollection As ReportDataDefinitionCollection = New ReportDataDefinitionCollection

        For Each Item As ReportDataDefinitionItem In Me.InnerList
            ReportDataDefinitionCollection.InnerList.Add(Item)
        Next

        Return ReportDataDefinitionCollection
    End Function
End Class
