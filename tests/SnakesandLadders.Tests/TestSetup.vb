' The game keeps its state in modules and in default form instances: run the tests one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
