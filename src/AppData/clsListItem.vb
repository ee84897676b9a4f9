''' <summary>
''' The item held in AppData.DataAccess.CurrentItem.
''' </summary>
Public Class clsListItem
End Class
