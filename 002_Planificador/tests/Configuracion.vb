' Windows Forms under Mono is not safe across threads: run the tests one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
