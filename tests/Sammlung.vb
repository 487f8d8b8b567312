' The tests share db.sdf copies, the DataDirectory setting, the working directory and the program's default forms: one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
