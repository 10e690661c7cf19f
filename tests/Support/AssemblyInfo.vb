'フォームを動かすテストは一つずつ走らせる
<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>
