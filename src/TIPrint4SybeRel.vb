''' <summary>
''' Layout lives in the designer part; its data cells set no text or bindings.
''' </summary>
Public Class TIPrint4SybeRel

End Class
