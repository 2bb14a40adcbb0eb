-- params: @body
-- returns: varchar(26)
-- The degree of (in)dependence that Barthel's ADL test's points mean: 100 independent, 65–95 slight, 45–60 medium, up to 40 high dependence.
CASE WHEN @body >= 100 THEN 'nezávislý' WHEN @body >= 65 THEN 'lehká závislost' WHEN @body >= 45 THEN 'závislost středního stupně' ELSE 'vysoce závislý' END
