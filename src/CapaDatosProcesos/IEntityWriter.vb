''' <summary>
''' Insert, update and delete for entities of type T, one at a time or as a range. Each operation
''' comes in a blocking form and a Task-returning form with the same arguments.
''' </summary>
Public Interface IEntityWriter(Of T)

    Sub Insert(entidad As T)
    Function InsertAsync(entidad As T) As Task
    Sub InsertRange(entidades As IEnumerable(Of T))
    Function InsertRangeAsync(entidades As IEnumerable(Of T)) As Task

    Sub Update(entidad As T)
    Function UpdateAsync(entidad As T) As Task
    Sub UpdateRange(entidades As IEnumerable(Of T))
    Function UpdateRangeAsync(entidades As IEnumerable(Of T)) As Task

    Sub Delete(entidad As T)
    Function DeleteAsync(entidad As T) As Task
    Sub DeleteRange(entidades As IEnumerable(Of T))
    Function DeleteRangeAsync(entidades As IEnumerable(Of T)) As Task

End Interface
