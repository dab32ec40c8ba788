#!/bin/sh
cd "$(dirname "$0")"
PATH=$PWD/stubs:$PATH fastcgi-mono-server4 /applications=/:src /socket=tcp:127.0.0.1:9000 &
exec nginx -p "$PWD" -c nginx.conf
