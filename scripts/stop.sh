#!/usr/bin/env bash
# Stops what scripts/start.sh started, by the process ids it kept in .run/.
RUN=$(cd "$(dirname "$0")/.." && pwd)/.run
for name in apache mono mail mariadb; do
  if [ -f "$RUN/$name.pid" ]; then
    kill -- "-$(cat "$RUN/$name.pid")" 2>/dev/null || kill "$(cat "$RUN/$name.pid")" 2>/dev/null
    rm -f "$RUN/$name.pid"
  fi
done
exit 0
