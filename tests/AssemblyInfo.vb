' The tests drive one user interface and one working directory: one test at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
