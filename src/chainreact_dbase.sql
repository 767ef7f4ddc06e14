CREATE TABLE hi_scores (
    player_name TEXT,
    game_score INTEGER
);
