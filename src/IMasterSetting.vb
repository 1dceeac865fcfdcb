''' <summary>
''' A form that loads its data and saves it back through two calls that take no arguments.
''' </summary>
Public Interface IMasterSetting


    Sub Load_Data()
    Sub Save_Data()


End Interface
