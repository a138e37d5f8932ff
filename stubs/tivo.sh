#!/bin/sh
# STAND-IN for the TiVo, which EyeTrack's remote reaches over TCP on port 31339 with one
# "IRCODE <code>" and a carriage return per connection. It listens on this machine alone and prints
# each command it receives, one a line. Save 127.0.0.1 as the TiVo address on the Tivo Remote tab.
exec socat -u TCP-LISTEN:31339,bind=127.0.0.1,reuseaddr,fork,cr STDOUT
