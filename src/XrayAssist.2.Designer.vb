Partial Class XrayAssist
    Inherits melralin.solutions.swfrmStandardSave.swfrmStandardSave

End Class
