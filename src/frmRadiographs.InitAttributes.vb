Partial Public Class XrayAssist
    Inherits Melralin.Solutions.swfrmStandardSave.swfrmStandardSave

End Class
