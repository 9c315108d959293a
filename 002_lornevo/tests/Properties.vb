' The windows share one UI thread's message boxes and one database: one test at a time.
<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>
