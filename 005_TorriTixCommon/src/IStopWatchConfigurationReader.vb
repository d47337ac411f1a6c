Imports TorriTix.Common.DevTypes

''' <summary>
''' Supplies the on/off switch for each StopWatch instance. StopWatch asks again only after more
''' than five minutes have passed.
''' </summary>
Public Interface IStopWatchConfigurationReader

    ''' <summary>Hvorvidt StopWatchen for pInstance er aktiv eller ikke.</summary>
    ''' <param name="pInstance">Identifiserer den aktuelle StopWatch-instansen.</param>
    ''' <value>Viser hvorvidt StopWatchen for pInstance er aktiv eller ikke.</value>
    ''' <remarks>Resultatet fra denne delen av interfacet kan caches, og må kun
    ''' være oppdatert innen ca fem minutter.
    ''' </remarks>
    Default ReadOnly Property IsActive(pInstance As StopWatch.Instances) As Boolean
End Interface
