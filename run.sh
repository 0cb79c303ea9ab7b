#!/usr/bin/env bash
# 会员管理系统：bash run.sh test（构建并运行测试）或 bash run.sh start（启动程序）。
# 需要时先启动 MariaDB，建好数据库 hyglxt、hyglxt_test 与用户 hygl，并给新库载入 src/schema.sql。
set -euo pipefail
cd "$(dirname "$0")"
mysqladmin ping >/dev/null 2>&1 || service mariadb start >/dev/null
for db in hyglxt hyglxt_test; do
  if ! mysql -e "USE $db" 2>/dev/null; then
    mysql -e "CREATE DATABASE $db"
    mysql "$db" < src/schema.sql
  fi
  mysql -e "CREATE USER IF NOT EXISTS 'hygl'@'localhost' IDENTIFIED BY 'hygl'; GRANT ALL ON $db.* TO 'hygl'@'localhost'"
done
case "${1:-}" in
  test)
    dotnet build tests/tests.vbproj -nologo -v q
    packages=$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')
    status=0
    xvfb-run -a mono "$packages/nunit.consolerunner/3.16.3/tools/nunit3-console.exe" tests/bin/Debug/net48/tests.dll --noresult | tee tests/bin/nunit.log || status=$?
    sed -n 's/.*Passed: \([0-9]*\), Failed: \([0-9]*\).*/\1 passed, \2 failed/p' tests/bin/nunit.log
    exit $status ;;
  start)
    dotnet build src/part.vbproj -nologo -v q
    if [ -n "${DISPLAY:-}" ]; then mono src/bin/Debug/net48/part.exe; else xvfb-run -a mono src/bin/Debug/net48/part.exe; fi ;;
  *)
    echo "用法: bash run.sh test|start" >&2
    exit 2 ;;
esac
