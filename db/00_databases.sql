-- The databases the screens use (utf8mb4). Each group of screens adds its tables in a file of its own.
CREATE DATABASE IF NOT EXISTS cs2002 CHARACTER SET utf8mb4 COLLATE utf8mb4_general_ci;
CREATE DATABASE IF NOT EXISTS cs2002log CHARACTER SET utf8mb4 COLLATE utf8mb4_general_ci;
CREATE DATABASE IF NOT EXISTS emr CHARACTER SET utf8mb4 COLLATE utf8mb4_general_ci;
CREATE DATABASE IF NOT EXISTS emrlog CHARACTER SET utf8mb4 COLLATE utf8mb4_general_ci;
CREATE DATABASE IF NOT EXISTS test CHARACTER SET utf8mb4 COLLATE utf8mb4_general_ci;
-- A server that made `test` itself at installation gave it latin1, where Korean names become '?'.
ALTER DATABASE test CHARACTER SET utf8mb4 COLLATE utf8mb4_general_ci;
