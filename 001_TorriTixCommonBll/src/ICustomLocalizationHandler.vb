''' <summary>
''' Declares a single parameterless Sub, HandleCurrentCultureChanged, for implementers to run on a
''' culture change.
''' </summary>
Public Interface ICustomLocalizationHandler
    Sub HandleCurrentCultureChanged()
End Interface
