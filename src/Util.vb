''' <summary>
''' Serializable class with no members, so it holds no state or behaviour.
''' </summary>
<Serializable()> _
Public Class Util

End Class
