#!/usr/bin/env bash
# Stand-in for the game, which can't be had here: it only writes the game's chat log, as the game
# does while the player hunts. It creates the current user's chat log if it is missing and appends
# each argument to it as one chat line, with the date and time in front.
#   bash stubs/game-chat.sh "[System] [] You inflicted 25.5 points of damage"
# Under Mono the tracker's path C:\Users\<user>\Documents\Entropia Universe\chat.log is one file of
# that literal name in its working directory, so run this from the folder the tracker started in.
set -eu
log="C:\\Users\\$(id -un)\\Documents\\Entropia Universe\\chat.log"
touch -- "$log"
for line in "$@"; do
  printf '%s %s\n' "$(date '+%Y-%m-%d %H:%M:%S')" "$line" >> "$log"
done
