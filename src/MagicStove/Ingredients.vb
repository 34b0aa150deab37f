''' <summary>
''' Stock keyed by ingredient runtime type, not instance: any two Apple objects share one entry.
''' Amounts never go below zero.
''' </summary>
Public Class Ingredients
    Implements IDictionary(Of IIngredient, Integer)

    Private Const ErrorMessage As String = "Adding or removing the specified amount of ingredients will result in a negative. Ingredients not added."

    ''' <summary>
    ''' Amounts are boxed so a looked-up pair copy can still change the stored value.
    ''' </summary>
    Private _innerDictionary As New Dictionary(Of IIngredient, ChangeableDictionaryValue(Of Integer))

    'Can't name a dictionary pair with an ingredient key subclass and int value "pair", as an arbitrary subclass of IIngredient can't be a target 
    'of an implicit cast to IIngredient
    Private Function GetPairByKeyType(ByVal key As IIngredient) As KeyValuePair(Of IIngredient, ChangeableDictionaryValue(Of Integer))
        ' Linear scan by type, so each lookup walks all stored entries.
        Dim innerDictPair = (From p In _innerDictionary Where p.Key.GetType = key.GetType).FirstOrDefault()

        'If a default object is assigned to key by FirstOrDefault, key's value is null
        If innerDictPair.Key Is Nothing Then Throw New KeyNotFoundException
        Return innerDictPair
    End Function

    ''' <exception cref="System.InvalidOperationException">If the result of adding the specified value is negative.</exception>
    Public Overridable Sub Add(ByVal key As MagicStove.IIngredient, ByVal value As Integer) Implements IDictionary(Of IIngredient, Integer).Add
        Add(New KeyValuePair(Of IIngredient, Integer)(key, value))
    End Sub

    ''' <exception cref="System.InvalidOperationException">If the result of adding the specified value is negative.</exception>
    Private Sub Add(ByVal item As System.Collections.Generic.KeyValuePair(Of MagicStove.IIngredient, Integer)) Implements ICollection(Of KeyValuePair(Of IIngredient, Integer)).Add
        ' Amounts add up: stock 3 plus -2 leaves 1; plus -5 throws and leaves 3 unchanged.
        If ContainsKey(item.Key) Then
            If Me(item.Key) + item.Value < 0 Then Throw New InvalidOperationException(ErrorMessage)
            Me(item.Key) = Me(item.Key) + item.Value
        Else
            ' A new ingredient may start at zero, which still creates an entry.
            If item.Value < 0 Then Throw New InvalidOperationException(ErrorMessage)
            ' The passed instance becomes the stored key for its type.
            _innerDictionary.Add(item.Key, New ChangeableDictionaryValue(Of Integer)(item.Value))
        End If
    End Sub

    ''' <summary>Removes the value with the specified key from the IDictionary.</summary>
    ''' <param name="key">The key for which to remove the value for.</param>
    ''' <returns>
    ''' True if the remove operation is succesful. 
    ''' False if key was not found in the list of keys.
    ''' </returns>
    Public Overridable Function Remove(ByVal key As MagicStove.IIngredient) As Boolean Implements IDictionary(Of IIngredient, Integer).Remove
        If ContainsKey(key) Then
            ' Removes the stored instance of the same type, which may differ from the given key.
            Return _innerDictionary.Remove(GetPairByKeyType(key).Key)
        End If

        Return False
    End Function

    ''' <summary>
    ''' Removes the specified key/ingredient amount pair.
    ''' </summary>
    ''' <param name="item">The key/ingredient amount to remove.</param>
    ''' <returns>Always returns true.</returns>
    ''' <exception cref="System.InvalidOperationException">If the result is negative.</exception>
    Private Function Remove(ByVal item As System.Collections.Generic.KeyValuePair(Of MagicStove.IIngredient, Integer)) As Boolean Implements ICollection(Of KeyValuePair(Of IIngredient, Integer)).Remove
        ' Subtracts the amount instead of deleting the entry, so a zero amount stays stored.
        Me.Add(item.Key, -item.Value)
        Return True
    End Function

    Public Sub Clear() Implements ICollection(Of KeyValuePair(Of IIngredient, Integer)).Clear
        _innerDictionary.Clear()
    End Sub

    Public Function Contains(ByVal ingredient As MagicStove.IIngredient, ByVal amount As Integer) As Boolean
        Return Contains(New KeyValuePair(Of IIngredient, Integer)(ingredient, amount))
    End Function

    ''' <summary>
    ''' Determines if a key/ingredient amount pair exists in the dictionary.
    ''' </summary>
    ''' <returns>True if the item exists in the dictionary.</returns>
    Private Function Contains(ByVal item As System.Collections.Generic.KeyValuePair(Of MagicStove.IIngredient, Integer)) As Boolean Implements ICollection(Of KeyValuePair(Of IIngredient, Integer)).Contains
        If ContainsKey(item.Key) Then
            ' At-least check: stock 3 contains (Apple, 2) but not (Apple, 4).
            Return GetPairByKeyType(item.Key).Value.Value >= item.Value
        End If

        Return False
    End Function

    ''' <param name="key">The key for which to check the existence of.</param>
    ''' <returns>True if the dictionary contains the specified key (ie if the ingredient amount > 0), false if it doesn't.</returns>
    Public Function ContainsKey(ByVal key As MagicStove.IIngredient) As Boolean Implements IDictionary(Of IIngredient, Integer).ContainsKey
        Dim innerDictPair = (From p In _innerDictionary Where p.Key.GetType = key.GetType).FirstOrDefault()
        ' An entry holding zero still counts as present.
        If innerDictPair.Key Is Nothing Then Return False

        Return True
    End Function

    Public Overloads Function TryGetValue(ByVal key As MagicStove.IIngredient, ByRef value As Integer) As Boolean Implements IDictionary(Of IIngredient, Integer).TryGetValue
        If ContainsKey(key) Then
            value = GetPairByKeyType(key).Value.Value
            Return True
        End If

        ' A missing ingredient reports an amount of 0.
        value = 0
        Return False
    End Function

    ''' <summary>
    ''' Gets or sets the ingredients amount for the specified ingredient key. 
    ''' If the ingredient amount doesn't exist, setting adds it to the dictionary.
    ''' </summary>
    ''' <param name="key">The key of the ingredient to get/set the amount for.</param>
    ''' <exception cref="System.InvalidOperationException">If the amount are being set and value is negative.</exception>
    ''' <exception cref="System.Collections.Generic.KeyNotFoundException">If the specified key is not found.</exception>
    Default Public Overridable Property Item(ByVal key As MagicStove.IIngredient) As Integer Implements IDictionary(Of IIngredient, Integer).Item
        Get
            Return GetPairByKeyType(key).Value.Value
        End Get

        Set(ByVal value As Integer)
            ' Checked before the lookup, so a negative value throws even for an unknown key.
            If value < 0 Then Throw New InvalidOperationException(ErrorMessage)
            ' Only changes an existing entry; an unknown key throws KeyNotFoundException here.
            GetPairByKeyType(key).Value.Value = value
        End Set
    End Property

    Public ReadOnly Property Keys As ICollection(Of IIngredient) Implements IDictionary(Of IIngredient, Integer).Keys
        Get
            ' Live view of the stored keys, so later additions show up in it.
            Return _innerDictionary.Keys
        End Get
    End Property

    Public ReadOnly Property Values As ICollection(Of Integer) Implements IDictionary(Of IIngredient, Integer).Values
        Get
            ' Snapshot copy; later amount changes are not reflected in it.
            Return InnerDictToIntValue().Values
        End Get
    End Property

    Public ReadOnly Property Count As Integer Implements ICollection(Of KeyValuePair(Of IIngredient, Integer)).Count
        Get
            ' Counts entries, including those whose amount is zero.
            Return _innerDictionary.Count
        End Get
    End Property

    Public ReadOnly Property IsReadOnly As Boolean Implements ICollection(Of KeyValuePair(Of IIngredient, Integer)).IsReadOnly
        Get
            Return False
        End Get
    End Property

    Private Function InnerDictToIntValue() As Dictionary(Of IIngredient, Integer)
        Dim toReturn As New Dictionary(Of IIngredient, Integer)
        ' Copies the boxed amounts into plain integers.
        _innerDictionary.ToList().ForEach(Sub(pair) toReturn.Add(pair.Key, pair.Value.Value))
        Return toReturn
    End Function

    Private Sub CopyTo(ByVal array() As System.Collections.Generic.KeyValuePair(Of MagicStove.IIngredient, Integer), ByVal arrayIndex As Integer) Implements ICollection(Of KeyValuePair(Of IIngredient, Integer)).CopyTo
        DirectCast(InnerDictToIntValue(), ICollection(Of KeyValuePair(Of IIngredient, Integer))).CopyTo(array, arrayIndex)
    End Sub

    Public Function GetEnumerator() As System.Collections.Generic.IEnumerator(Of System.Collections.Generic.KeyValuePair(Of MagicStove.IIngredient, Integer)) Implements System.Collections.Generic.IEnumerable(Of System.Collections.Generic.KeyValuePair(Of MagicStove.IIngredient, Integer)).GetEnumerator
        ' Enumerates a snapshot, so the stock may be changed while looping.
        Return InnerDictToIntValue().GetEnumerator()
    End Function

    Private Function GetEnumerator1() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
        Return GetEnumerator()
    End Function
End Class
