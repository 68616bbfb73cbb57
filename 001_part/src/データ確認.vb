''' <summary>
''' Declares an empty class that holds no members, fields or behavior.
''' </summary>
Class データ確認

End Class
