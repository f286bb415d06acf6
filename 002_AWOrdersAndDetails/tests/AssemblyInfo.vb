' The forms and the database are shared: one test at a time.
<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>
