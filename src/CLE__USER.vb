''' <summary>The operator who runs the program.</summary>
Public Class CLE__USER
    Public Nome As String = ""
    ''' <summary>"I" for an operator who takes part in the posts of the social panel.</summary>
    Public SocialUser As String = ""
End Class
