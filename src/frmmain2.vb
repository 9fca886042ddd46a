Public Class frmmain2

End Class
