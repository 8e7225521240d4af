''' <summary>
''' Contract for an object that loads, validates, saves and deletes its own data, with state backup
''' and restore.
''' </summary>
Public Interface IDBOperBase
    Sub ResetStatus()
    Sub Clear()
    Sub Backup()
    Sub Restore()
    Function Validate() As Boolean
    Function QueryData() As Boolean
    Sub SyncDataBeforeQuery()
    Sub SyncDataBeforeSave()
    Function Save() As Boolean
    Sub Commit()
    Function Delete() As Boolean
End Interface
