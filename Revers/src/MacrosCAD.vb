Module MacrosCAD
    'Имя набора выбора для выбора объектов пользователем
    Public Const MySelectionSet As String = "MySelectionSet"
End Module
