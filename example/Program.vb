''' <summary>
''' Prints every public enum in the assembly that defines Themes.ControlType, listing each member
''' name indented beneath it with its integer value.
''' </summary>
Module Program

    Sub Main()
        For Each type In GetType(Themes.ControlType).Assembly.GetExportedTypes()
            If type.IsEnum Then
                Console.WriteLine(type.Name)
                For Each name In [Enum].GetNames(type)
                    Console.WriteLine("  {0} = {1}", name, CInt([Enum].Parse(type, name)))
                Next
            End If
        Next
    End Sub
End Module
