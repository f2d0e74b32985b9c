''' <summary>
''' The root of the program's data folders (IVF_names, IVF_protocols, Amb_gy, ...). It is read once
''' from the environment variable IVF_DATA and is C:\ when that is not set, as on Windows.
''' </summary>
Public Module DataFolder

    Public ReadOnly Root As String = If(Environment.GetEnvironmentVariable("IVF_DATA"), "C:\")

End Module
