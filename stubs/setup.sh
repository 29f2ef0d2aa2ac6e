#!/usr/bin/env bash
# Readies this machine for the stand-ins: the names that the program's code uses for its servers
# point at this machine, so nothing goes out of it.
set -e
for name in sqlserver.example smtp.example; do
  grep -qE "^127\.0\.0\.1[[:space:]]+$name\$" /etc/hosts || echo "127.0.0.1 $name" >> /etc/hosts
done
