' Declares an empty Office class inside a Microsoft namespace.
Namespace Microsoft
Class Office

End Class
End Namespace
