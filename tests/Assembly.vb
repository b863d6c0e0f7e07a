' The forms share one UI thread and the files beside the program: one test at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
