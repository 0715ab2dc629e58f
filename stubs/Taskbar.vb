' Stand-in for the Windows API Code Pack's taskbar jump list (Microsoft.WindowsAPICodePack.Taskbar):
' there is no Windows taskbar here, so Refresh writes the list to standard output instead,
' one line per category and one per link (title | arguments).

Namespace Microsoft.WindowsAPICodePack.Taskbar

    Public Class JumpList
        Private ReadOnly categories As New List(Of JumpListCustomCategory)

        Public Shared Function CreateJumpList() As JumpList
            Return New JumpList()
        End Function

        ''' <summary>Forgets what was added, so the list can be built again from the start.</summary>
        Public Sub ClearAllUserTasks()
            categories.Clear()
        End Sub

        Public Sub AddCustomCategories(ParamArray customCategories As JumpListCustomCategory())
            categories.AddRange(customCategories)
        End Sub

        Public Sub Refresh()
            For Each category In categories
                Console.WriteLine("JumpList category: " & category.Name)
                For Each link In category.Links
                    Console.WriteLine("JumpList link: " & link.Title & " | " & link.Arguments)
                Next
            Next
        End Sub
    End Class

    Public Class JumpListCustomCategory
        Friend ReadOnly Name As String
        Friend ReadOnly Links As New List(Of JumpListLink)

        Public Sub New(categoryName As String)
            Name = categoryName
        End Sub

        Public Sub AddJumpListItems(ParamArray items As JumpListLink())
            Links.AddRange(items)
        End Sub
    End Class

    ''' <summary>A link that would start pathValue with Arguments; only Title and Arguments are shown.</summary>
    Public Class JumpListLink
        Public Property Title As String
        Public Property Arguments As String = ""

        Public Sub New(pathValue As String, title As String)
            Me.Title = title
        End Sub
    End Class

End Namespace
