''' <summary>
''' The simulation engine's functions, reached in its DLL vendll32.dll. Each returns 0 when it fails.
''' </summary>
Public Module VensimDLLWrapper

    ''' <summary>
    ''' Only VARTYPE_ALL, with value 0, is defined; it is meant for the vartype argument of
    ''' vensim_get_varnames.
    ''' </summary>
    Public Enum VensimVarNames
        VARTYPE_ALL = 0
    End Enum

    ''' <summary>
    ''' A Declare with no Ansi or Unicode modifier passes its Strings as ANSI. Each function returns
    ''' an Integer status.
    ''' </summary>
    Public Declare Function vensim_command Lib "vendll32.dll" (ByVal command As String) As Integer
    Public Declare Function vensim_be_quiet Lib "vendll32.dll" (ByVal quietflag As Integer) As Integer
    Public Declare Function vensim_set_parent_window Lib "vendll32.dll" (ByVal window As Integer, ByVal r1 As Integer, ByVal r2 As Integer) As Integer
    Public Declare Function vensim_get_varnames Lib "vendll32.dll" (ByVal filter As String, ByVal vartype As Integer, ByVal buf As String, ByVal buflen As Integer) As Integer
    Public Declare Function vensim_get_substring Lib "vendll32.dll" (ByVal fullbuf As String, ByVal frompos As Integer, ByVal buf As String, ByVal buflen As Integer) As Integer
    ''' <summary>
    ''' vals and tvals are arrays the caller allocates; the tests pass arrays of 62 Singles with
    ''' maxn 61 to read days 0 to 60.
    ''' </summary>
    Public Declare Function vensim_get_data Lib "vendll32.dll" (ByVal filename As String, ByVal varname As String, ByVal tname As String, ByVal vals() As Single, ByVal tvals() As Single, ByVal maxn As Integer) As Integer
    ''' <summary>
    ''' vensim_set_parent_window takes its window as Integer, while this function and
    ''' vensim_show_sketch take theirs as IntPtr.
    ''' </summary>
    Public Declare Function vensim_tool_command Lib "vendll32.dll" (ByVal command As String, ByVal window As IntPtr, ByVal aswiptype As Integer) As Integer
    Public Declare Function vensim_show_sketch Lib "vendll32.dll" (ByVal sketchnum As Integer, ByVal wantscroll As Integer, ByVal zoompercent As Integer, ByVal pwnd As IntPtr) As Integer

End Module
