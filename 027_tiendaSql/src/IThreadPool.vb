' Contract for a pool that takes already-built Thread objects as jobs.
Imports System.Threading

Namespace tienda_Sql
Public Interface IThreadPool

  Sub AddJob(jobToRun As Thread)
End Interface
End Namespace
