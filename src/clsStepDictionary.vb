' String-keyed dictionary of clsStep objects built on DictionaryBase, whose internal Hashtable
' holds the entries. The typed Add, Contains, Remove and the default Item property are the usual
' entry points. DictionaryBase calls the overridden hooks before it inserts, sets or removes. They
' reject any key that is not a String and any value that is not a clsStep, which also covers
' callers that use the untyped IDictionary interface.
Option Strict On
Option Explicit On 
Imports Microsoft.VisualBasic

Public Class clsStepDictionary
    Inherits System.Collections.DictionaryBase

    Default Public Property Item(ByVal key As String) As clsStep
        Get
            ' A missing key returns Nothing rather than throwing.
            Return CType(Dictionary.Item(key), clsStep)
        End Get
        Set(ByVal Value As clsStep)
            ' Assigning to an absent key adds it. A Nothing value fails the clsStep check in OnSet
            ' and OnValidate, because TypeOf Nothing Is clsStep is False.
            Dictionary.Item(key) = Value
        End Set
    End Property

    ReadOnly Property Keys() As System.Collections.ICollection
        Get
            ' Keys come back in Hashtable order, which is unspecified and need not match insertion
            ' order.
            Return Dictionary.Keys
        End Get
    End Property

    ReadOnly Property Values() As System.Collections.ICollection
        Get
            Return Dictionary.Values
        End Get
    End Property

    ' The following events for a custome CollectionBase Arent called unless they are inheriting a 
    ' collection base that I have created. Therefore to get past this problem I have simple inherited from
    ' DictionaryBase instead. This just means I have had to drop the "inherits CollectionBase" from above.
    Protected Overrides Sub OnInsert(ByVal key As Object, ByVal value As Object)
        If Not (TypeOf key Is String) Then
            Throw New ArgumentException("key must be of type String.", "key")
        End If
        If Not (TypeOf value Is clsStep) Then
            Throw New ArgumentException("value must be of type clsStep.", "value")
        End If
    End Sub

    Protected Overrides Sub OnRemove(ByVal key As Object, ByVal value As Object)
        If Not (TypeOf key Is String) Then
            Throw New ArgumentException("key must be of type String.", "key")
        End If
    End Sub

    Protected Overrides Sub OnSet(ByVal key As Object, ByVal oldValue As Object, ByVal newValue As Object)
        If Not (TypeOf key Is String) Then
            Throw New ArgumentException("key must be of type String.", "key")
        End If
        If Not (TypeOf newValue Is clsStep) Then
            Throw New ArgumentException("newValue must be of type clsStep.", "value")
        End If
    End Sub

    Protected Overrides Sub OnValidate(ByVal key As Object, ByVal value As Object)
        If Not (TypeOf key Is String) Then
            Throw New ArgumentException("key must be of type String.", "key")
        End If
        If Not (TypeOf value Is clsStep) Then
            Throw New ArgumentException("value must be of type clsStep.", "value")
        End If
    End Sub

    Public Sub Add(ByVal key As String, ByVal value As clsStep)
        ' A key that already exists makes the Hashtable throw ArgumentException.
        Dictionary.Add(key, value)
    End Sub

    Public Function Contains(ByVal key As String) As Boolean
        Return Dictionary.Contains(key)
    End Function

    Public Sub Remove(ByVal key As String)
        Dictionary.Remove(key)
    End Sub
End Class
